Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property 太田胃散Ａ錠剤() As String
            Get
                Return ResourceManager.GetString("太田胃散Ａ錠剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 太田胃散ＮＥＸＴ() As String
            Get
                Return ResourceManager.GetString("太田胃散ＮＥＸＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 太田胃散チュアブルＮＥＯ() As String
            Get
                Return ResourceManager.GetString("太田胃散チュアブルＮＥＯ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 太田胃散内服液() As String
            Get
                Return ResourceManager.GetString("太田胃散内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 太田胃散内服液Ｓ() As String
            Get
                Return ResourceManager.GetString("太田胃散内服液Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 太田胃散整腸薬() As String
            Get
                Return ResourceManager.GetString("太田胃散整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 奥田脳神経薬() As String
            Get
                Return ResourceManager.GetString("奥田脳神経薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 子供用トラベックα内服液() As String
            Get
                Return ResourceManager.GetString("子供用トラベックα内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津こどもかぜシロップＡ() As String
            Get
                Return ResourceManager.GetString("宇津こどもかぜシロップＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津こどもかぜシロップＬ() As String
            Get
                Return ResourceManager.GetString("宇津こどもかぜシロップＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津こどもかぜ薬Ａ() As String
            Get
                Return ResourceManager.GetString("宇津こどもかぜ薬Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津こどもせきどめ() As String
            Get
                Return ResourceManager.GetString("宇津こどもせきどめ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津こどもせきどめシロップＡ() As String
            Get
                Return ResourceManager.GetString("宇津こどもせきどめシロップＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津ジュニアかぜ薬Ａ() As String
            Get
                Return ResourceManager.GetString("宇津ジュニアかぜ薬Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津救命丸() As String
            Get
                Return ResourceManager.GetString("宇津救命丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宇津救命丸糖衣() As String
            Get
                Return ResourceManager.GetString("宇津救命丸糖衣", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 宝薬品のカイツーＡ１Ｚ() As String
            Get
                Return ResourceManager.GetString("宝薬品のカイツーＡ１Ｚ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小中学生用ストッパ下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("小中学生用ストッパ下痢止めＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小中学生用ノーシンピュア() As String
            Get
                Return ResourceManager.GetString("小中学生用ノーシンピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用エスエスブロン液エース() As String
            Get
                Return ResourceManager.GetString("小児用エスエスブロン液エース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用ジキニンシロップ() As String
            Get
                Return ResourceManager.GetString("小児用ジキニンシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用バファリンＣＩＩ() As String
            Get
                Return ResourceManager.GetString("小児用バファリンＣＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用バファリンチュアブル() As String
            Get
                Return ResourceManager.GetString("小児用バファリンチュアブル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用ヒストミンかぜシロップＳ() As String
            Get
                Return ResourceManager.GetString("小児用ヒストミンかぜシロップＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用ヒストミンかぜシロップＺ() As String
            Get
                Return ResourceManager.GetString("小児用ヒストミンかぜシロップＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用ヒストミンセーフシロップ() As String
            Get
                Return ResourceManager.GetString("小児用ヒストミンセーフシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小児用ヒストミンせき止めシロップＳ() As String
            Get
                Return ResourceManager.GetString("小児用ヒストミンせき止めシロップＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小太郎漢方せき止め錠() As String
            Get
                Return ResourceManager.GetString("小太郎漢方せき止め錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小太郎漢方ぢ内服薬() As String
            Get
                Return ResourceManager.GetString("小太郎漢方ぢ内服薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小粒タウロミン() As String
            Get
                Return ResourceManager.GetString("小粒タウロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小青竜湯エキス細粒Ｇコタロー() As String
            Get
                Return ResourceManager.GetString("小青竜湯エキス細粒Ｇコタロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小青竜湯エキス顆粒Ａクラシエ() As String
            Get
                Return ResourceManager.GetString("小青竜湯エキス顆粒Ａクラシエ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 小青竜湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("小青竜湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 山本漢方げんのしょうこ分包() As String
            Get
                Return ResourceManager.GetString("山本漢方げんのしょうこ分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 山本漢方センナ分包() As String
            Get
                Return ResourceManager.GetString("山本漢方センナ分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 山本漢方どくだみ分包() As String
            Get
                Return ResourceManager.GetString("山本漢方どくだみ分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 廣貫堂赤玉はら薬Ｓ() As String
            Get
                Return ResourceManager.GetString("廣貫堂赤玉はら薬Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強ミヤリサンアイジ整腸薬() As String
            Get
                Return ResourceManager.GetString("強ミヤリサンアイジ整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強ミヤリサン錠() As String
            Get
                Return ResourceManager.GetString("強ミヤリサン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力わかもと() As String
            Get
                Return ResourceManager.GetString("強力わかもと", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力八ツ目鰻キモの油() As String
            Get
                Return ResourceManager.GetString("強力八ツ目鰻キモの油", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰四逆加呉茱萸生姜湯エキスクラシエ() As String
            Get
                Return ResourceManager.GetString("当帰四逆加呉茱萸生姜湯エキスクラシエ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 後藤散() As String
            Get
                Return ResourceManager.GetString("後藤散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 後藤散いたみどめ顆粒() As String
            Get
                Return ResourceManager.GetString("後藤散いたみどめ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 御嶽百草() As String
            Get
                Return ResourceManager.GetString("御嶽百草", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 御嶽百草便秘薬() As String
            Get
                Return ResourceManager.GetString("御嶽百草便秘薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 快爽源() As String
            Get
                Return ResourceManager.GetString("快爽源", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 快精カプセル() As String
            Get
                Return ResourceManager.GetString("快精カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 慈愛内服液() As String
            Get
                Return ResourceManager.GetString("慈愛内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 成光大虎散() As String
            Get
                Return ResourceManager.GetString("成光大虎散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 扁鵲() As String
            Get
                Return ResourceManager.GetString("扁鵲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 改源() As String
            Get
                Return ResourceManager.GetString("改源", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 改源かぜカプセル() As String
            Get
                Return ResourceManager.GetString("改源かぜカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 改源感冒カリュー() As String
            Get
                Return ResourceManager.GetString("改源感冒カリュー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 改源葛根湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("改源葛根湯エキス顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心() As String
            Get
                Return ResourceManager.GetString("救心", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心カプセルＦ() As String
            Get
                Return ResourceManager.GetString("救心カプセルＦ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心のかぜ薬赤箱() As String
            Get
                Return ResourceManager.GetString("救心のかぜ薬赤箱", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心内服液() As String
            Get
                Return ResourceManager.GetString("救心内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心漢方四逆散() As String
            Get
                Return ResourceManager.GetString("救心漢方四逆散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心漢方柴陥湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("救心漢方柴陥湯エキス顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 救心錠剤() As String
            Get
                Return ResourceManager.GetString("救心錠剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 敬震丹() As String
            Get
                Return ResourceManager.GetString("敬震丹", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新アネピラソフト() As String
            Get
                Return ResourceManager.GetString("新アネピラソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新アベテート整腸薬() As String
            Get
                Return ResourceManager.GetString("新アベテート整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ウィズワン() As String
            Get
                Return ResourceManager.GetString("新ウィズワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エスエスブロン錠エース() As String
            Get
                Return ResourceManager.GetString("新エスエスブロン錠エース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エスタックＷ() As String
            Get
                Return ResourceManager.GetString("新エスタックＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エスタックイブエース() As String
            Get
                Return ResourceManager.GetString("新エスタックイブエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エスタックゴールド錠() As String
            Get
                Return ResourceManager.GetString("新エスタックゴールド錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エスタック顆粒() As String
            Get
                Return ResourceManager.GetString("新エスタック顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エバユースＥＣ() As String
            Get
                Return ResourceManager.GetString("新エバユースＥＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エフレチンＫ坐剤() As String
            Get
                Return ResourceManager.GetString("新エフレチンＫ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エフレチンＫ軟膏() As String
            Get
                Return ResourceManager.GetString("新エフレチンＫ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新エフレチン軟膏() As String
            Get
                Return ResourceManager.GetString("新エフレチン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新オールＰ() As String
            Get
                Return ResourceManager.GetString("新オールＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新オムニンＰ錠() As String
            Get
                Return ResourceManager.GetString("新オムニンＰ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新カイゲン咳止め液Ｗ() As String
            Get
                Return ResourceManager.GetString("新カイゲン咳止め液Ｗ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新カスガ() As String
            Get
                Return ResourceManager.GetString("新カスガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新カルシチュウＤ３() As String
            Get
                Return ResourceManager.GetString("新カルシチュウＤ３", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新カルシチュウＤ３グリーンＴ() As String
            Get
                Return ResourceManager.GetString("新カルシチュウＤ３グリーンＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新キコデ解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("新キコデ解熱鎮痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新キャベ２コーワ() As String
            Get
                Return ResourceManager.GetString("新キャベ２コーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新キャベジンコーワＳ() As String
            Get
                Return ResourceManager.GetString("新キャベジンコーワＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新キューピーコーワｉ() As String
            Get
                Return ResourceManager.GetString("新キューピーコーワｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新グロモントＡ() As String
            Get
                Return ResourceManager.GetString("新グロモントＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ケログレン錠Ａ() As String
            Get
                Return ResourceManager.GetString("新ケログレン錠Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ケロチン() As String
            Get
                Return ResourceManager.GetString("新ケロチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コッコアポＡ錠() As String
            Get
                Return ResourceManager.GetString("新コッコアポＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コッコアポＳ錠() As String
            Get
                Return ResourceManager.GetString("新コッコアポＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コルゲンコーワうがいぐすり() As String
            Get
                Return ResourceManager.GetString("新コルゲンコーワうがいぐすり", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コルゲンコーワかぜ() As String
            Get
                Return ResourceManager.GetString("新コルゲンコーワかぜ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コルゲンコーワトローチ() As String
            Get
                Return ResourceManager.GetString("新コルゲンコーワトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コルゲンコーワ咳止め透明カプセル() As String
            Get
                Return ResourceManager.GetString("新コルゲンコーワ咳止め透明カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コンタック６００プラス() As String
            Get
                Return ResourceManager.GetString("新コンタック６００プラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コンタック６００プラス小児用() As String
            Get
                Return ResourceManager.GetString("新コンタック６００プラス小児用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コンタックかぜＥＸ() As String
            Get
                Return ResourceManager.GetString("新コンタックかぜＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コンタックかぜ総合() As String
            Get
                Return ResourceManager.GetString("新コンタックかぜ総合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新コンタックせき止めダブル持続性() As String
            Get
                Return ResourceManager.GetString("新コンタックせき止めダブル持続性", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新サフサン() As String
            Get
                Return ResourceManager.GetString("新サフサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新サロンパス内服液ＥＸ() As String
            Get
                Return ResourceManager.GetString("新サロンパス内服液ＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ジキニン錠Ｄ() As String
            Get
                Return ResourceManager.GetString("新ジキニン錠Ｄ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ジキニン顆粒() As String
            Get
                Return ResourceManager.GetString("新ジキニン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新スッキリＡ錠() As String
            Get
                Return ResourceManager.GetString("新スッキリＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新セデス錠() As String
            Get
                Return ResourceManager.GetString("新セデス錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新セルベール整胃() As String
            Get
                Return ResourceManager.GetString("新セルベール整胃", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新タカヂア錠() As String
            Get
                Return ResourceManager.GetString("新タカヂア錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新タントーゼＡ() As String
            Get
                Return ResourceManager.GetString("新タントーゼＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新チンツー() As String
            Get
                Return ResourceManager.GetString("新チンツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新デスパコーワ() As String
            Get
                Return ResourceManager.GetString("新デスパコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新トアノージ() As String
            Get
                Return ResourceManager.GetString("新トアノージ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新トアノージＺ() As String
            Get
                Return ResourceManager.GetString("新トアノージＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新トルエープ錠() As String
            Get
                Return ResourceManager.GetString("新トルエープ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ノーカイＮ() As String
            Get
                Return ResourceManager.GetString("新ノーカイＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ノートンＳ() As String
            Get
                Return ResourceManager.GetString("新ノートンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ノーハ錠() As String
            Get
                Return ResourceManager.GetString("新ノーハ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新パトシック錠() As String
            Get
                Return ResourceManager.GetString("新パトシック錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新パブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("新パブロンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新パワーアクトＥＸ() As String
            Get
                Return ResourceManager.GetString("新パワーアクトＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ビオフェルミンＳ() As String
            Get
                Return ResourceManager.GetString("新ビオフェルミンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ヒストミンカプセルＳ() As String
            Get
                Return ResourceManager.GetString("新ヒストミンカプセルＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ピタリワン錠() As String
            Get
                Return ResourceManager.GetString("新ピタリワン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ぴたり丸() As String
            Get
                Return ResourceManager.GetString("新ぴたり丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新プレコールＳ顆粒() As String
            Get
                Return ResourceManager.GetString("新プレコールＳ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新プロストマック() As String
            Get
                Return ResourceManager.GetString("新プロストマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ブロン液エース() As String
            Get
                Return ResourceManager.GetString("新ブロン液エース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ヘパリーゼドリンク() As String
            Get
                Return ResourceManager.GetString("新ヘパリーゼドリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ヘパリーゼプラス() As String
            Get
                Return ResourceManager.GetString("新ヘパリーゼプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新マルコヒロリン() As String
            Get
                Return ResourceManager.GetString("新マルコヒロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ミオＤコーワ() As String
            Get
                Return ResourceManager.GetString("新ミオＤコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新メガウルソＳ() As String
            Get
                Return ResourceManager.GetString("新メガウルソＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新モートサン() As String
            Get
                Return ResourceManager.GetString("新モートサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ユパエースＢ２６() As String
            Get
                Return ResourceManager.GetString("新ユパエースＢ２６", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ラクトーンＡ() As String
            Get
                Return ResourceManager.GetString("新ラクトーンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新リコリスゼンヤク() As String
            Get
                Return ResourceManager.GetString("新リコリスゼンヤク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルＡゴールド() As String
            Get
                Return ResourceManager.GetString("新ルルＡゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルＡゴールドＤＸ() As String
            Get
                Return ResourceManager.GetString("新ルルＡゴールドＤＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルＡゴールドＳ() As String
            Get
                Return ResourceManager.GetString("新ルルＡゴールドＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルＡ錠() As String
            Get
                Return ResourceManager.GetString("新ルルＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルＡ錠Ｓ() As String
            Get
                Return ResourceManager.GetString("新ルルＡ錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ルルエーストローチ() As String
            Get
                Return ResourceManager.GetString("新ルルエーストローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新レシカルボン坐剤Ｓ() As String
            Get
                Return ResourceManager.GetString("新レシカルボン坐剤Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ローヤルゼロントＢ() As String
            Get
                Return ResourceManager.GetString("新ローヤルゼロントＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ワカ末プラスＡ錠() As String
            Get
                Return ResourceManager.GetString("新ワカ末プラスＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新ワンツー() As String
            Get
                Return ResourceManager.GetString("新ワンツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新大宝心() As String
            Get
                Return ResourceManager.GetString("新大宝心", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新宇津こども下痢止め() As String
            Get
                Return ResourceManager.GetString("新宇津こども下痢止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新正効散Ａ() As String
            Get
                Return ResourceManager.GetString("新正効散Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新総合感冒薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("新総合感冒薬クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新黒丸ａ() As String
            Get
                Return ResourceManager.GetString("新黒丸ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 明治Ｇトローチ() As String
            Get
                Return ResourceManager.GetString("明治Ｇトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 明治うがい薬() As String
            Get
                Return ResourceManager.GetString("明治うがい薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 明治うがい薬Ｃ() As String
            Get
                Return ResourceManager.GetString("明治うがい薬Ｃ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 明治うがい薬Ｐ() As String
            Get
                Return ResourceManager.GetString("明治うがい薬Ｐ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 明治のどフレッシュ() As String
            Get
                Return ResourceManager.GetString("明治のどフレッシュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 本草センナ末() As String
            Get
                Return ResourceManager.GetString("本草センナ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 本草センナ顆粒() As String
            Get
                Return ResourceManager.GetString("本草センナ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 本草センブリ分包０５() As String
            Get
                Return ResourceManager.GetString("本草センブリ分包０５", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桃色くすり() As String
            Get
                Return ResourceManager.GetString("桃色くすり", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 樋屋六神丸() As String
            Get
                Return ResourceManager.GetString("樋屋六神丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 正官庄高麗帝王液() As String
            Get
                Return ResourceManager.GetString("正官庄高麗帝王液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 正官庄高麗紅參錠ｓ() As String
            Get
                Return ResourceManager.GetString("正官庄高麗紅參錠ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 正露丸() As String
            Get
                Return ResourceManager.GetString("正露丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛リングル() As String
            Get
                Return ResourceManager.GetString("歯痛リングル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛剤新今治水() As String
            Get
                Return ResourceManager.GetString("歯痛剤新今治水", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頓用リスト() As String
            Get
                Return ResourceManager.GetString("歯痛頓用リスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頭痛スッキリ() As String
            Get
                Return ResourceManager.GetString("歯痛頭痛スッキリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頭痛トンプク() As String
            Get
                Return ResourceManager.GetString("歯痛頭痛トンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頭痛ノシチン() As String
            Get
                Return ResourceManager.GetString("歯痛頭痛ノシチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頭痛ピタールＡ() As String
            Get
                Return ResourceManager.GetString("歯痛頭痛ピタールＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 歯痛頭痛ヒロリン() As String
            Get
                Return ResourceManager.GetString("歯痛頭痛ヒロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 活命参() As String
            Get
                Return ResourceManager.GetString("活命参", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 活龍紅内服液() As String
            Get
                Return ResourceManager.GetString("活龍紅内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 浅田飴() As String
            Get
                Return ResourceManager.GetString("浅田飴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 浅田飴ＡＺのどスプレーＳ() As String
            Get
                Return ResourceManager.GetString("浅田飴ＡＺのどスプレーＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 浅田飴せきどめ() As String
            Get
                Return ResourceManager.GetString("浅田飴せきどめ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 浅田飴子供せきどめドロップ() As String
            Get
                Return ResourceManager.GetString("浅田飴子供せきどめドロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 液キャベコーワ() As String
            Get
                Return ResourceManager.GetString("液キャベコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 液キャベコーワＧ() As String
            Get
                Return ResourceManager.GetString("液キャベコーワＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 液キャベコーワＬ() As String
            Get
                Return ResourceManager.GetString("液キャベコーワＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 液キャベコーワＶ() As String
            Get
                Return ResourceManager.GetString("液キャベコーワＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清痛錠() As String
            Get
                Return ResourceManager.GetString("清痛錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清痛顆粒() As String
            Get
                Return ResourceManager.GetString("清痛顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 済婦Ｃ内服液() As String
            Get
                Return ResourceManager.GetString("済婦Ｃ内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 漢方ナイイトミン() As String
            Get
                Return ResourceManager.GetString("漢方ナイイトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 熊膽圓Ｓゆうたんえん() As String
            Get
                Return ResourceManager.GetString("熊膽圓Ｓゆうたんえん", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 生葉口内塗薬() As String
            Get
                Return ResourceManager.GetString("生葉口内塗薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 生葉液薬() As String
            Get
                Return ResourceManager.GetString("生葉液薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 痛散湯() As String
            Get
                Return ResourceManager.GetString("痛散湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百毒下し() As String
            Get
                Return ResourceManager.GetString("百毒下し", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百草丸() As String
            Get
                Return ResourceManager.GetString("百草丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 竜胆瀉肝湯エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("竜胆瀉肝湯エキス錠クラシエ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸液クール() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸液クール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬グリーン微粒() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬グリーン微粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬グリーン錠() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬グリーン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬コアブロック() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬コアブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬プラス細粒() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬プラス細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬プラス錠剤() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬プラス錠剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬細粒() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬細粒ａ() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬細粒ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 第一三共胃腸薬錠剤() As String
            Get
                Return ResourceManager.GetString("第一三共胃腸薬錠剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 総合かぜ薬Ａクニヒロ() As String
            Get
                Return ResourceManager.GetString("総合かぜ薬Ａクニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 総合かぜ薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("総合かぜ薬クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 総合感冒薬シオノギＨｉ() As String
            Get
                Return ResourceManager.GetString("総合感冒薬シオノギＨｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 脳スッキリ() As String
            Get
                Return ResourceManager.GetString("脳スッキリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 若甦内服液Ｇ() As String
            Get
                Return ResourceManager.GetString("若甦内服液Ｇ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 若甦温生姜() As String
            Get
                Return ResourceManager.GetString("若甦温生姜", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 葛根湯エキス細粒分包コタロー() As String
            Get
                Return ResourceManager.GetString("葛根湯エキス細粒分包コタロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 薬用改源のど飴() As String
            Get
                Return ResourceManager.GetString("薬用改源のど飴", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
