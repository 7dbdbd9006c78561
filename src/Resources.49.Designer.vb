Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  薬用養命酒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 薬用養命酒() As String
            Get
                Return ResourceManager.GetString("薬用養命酒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  藿香正気散エキス細粒３８ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 藿香正気散エキス細粒３８() As String
            Get
                Return ResourceManager.GetString("藿香正気散エキス細粒３８", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  虔脩本方六神丸Ｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 虔脩本方六神丸Ｓ() As String
            Get
                Return ResourceManager.GetString("虔脩本方六神丸Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  虔脩活龍仙 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 虔脩活龍仙() As String
            Get
                Return ResourceManager.GetString("虔脩活龍仙", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  複方ヨードグリセリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 複方ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("複方ヨードグリセリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  複方霊黄参丸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 複方霊黄参丸() As String
            Get
                Return ResourceManager.GetString("複方霊黄参丸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  西海華朗利 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 西海華朗利() As String
            Get
                Return ResourceManager.GetString("西海華朗利", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  解熱赤ぐす里 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 解熱赤ぐす里() As String
            Get
                Return ResourceManager.GetString("解熱赤ぐす里", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  解熱鎮痛アスナオール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 解熱鎮痛アスナオール() As String
            Get
                Return ResourceManager.GetString("解熱鎮痛アスナオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  解熱鎮痛薬クニヒロ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 解熱鎮痛薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("解熱鎮痛薬クニヒロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  解熱鎮痛錠ＩＰ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 解熱鎮痛錠ＩＰ() As String
            Get
                Return ResourceManager.GetString("解熱鎮痛錠ＩＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 追加矢印() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("追加矢印", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  速治散ゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 速治散ゴールド() As String
            Get
                Return ResourceManager.GetString("速治散ゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  金粒六神丸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 金粒六神丸() As String
            Get
                Return ResourceManager.GetString("金粒六神丸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  金蛇精カプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 金蛇精カプセル() As String
            Get
                Return ResourceManager.GetString("金蛇精カプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  銀翹散エキス顆粒Ａクラシエ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 銀翹散エキス顆粒Ａクラシエ() As String
            Get
                Return ResourceManager.GetString("銀翹散エキス顆粒Ａクラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  防己黄耆湯エキス錠Ｆクラシエ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 防己黄耆湯エキス錠Ｆクラシエ() As String
            Get
                Return ResourceManager.GetString("防己黄耆湯エキス錠Ｆクラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  防己黄耆湯エキス顆粒クラシエ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 防己黄耆湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("防己黄耆湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  防風通聖散料エキスクラシエ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 防風通聖散料エキスクラシエ() As String
            Get
                Return ResourceManager.GetString("防風通聖散料エキスクラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  霊鹿参 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 霊鹿参() As String
            Get
                Return ResourceManager.GetString("霊鹿参", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  頭痛ノーコーサンＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 頭痛ノーコーサンＡ() As String
            Get
                Return ResourceManager.GetString("頭痛ノーコーサンＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  頭痛専門薬快 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 頭痛専門薬快() As String
            Get
                Return ResourceManager.GetString("頭痛専門薬快", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  頭痛歯痛ケロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 頭痛歯痛ケロン() As String
            Get
                Return ResourceManager.GetString("頭痛歯痛ケロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  頭痛歯痛トンプク に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 頭痛歯痛トンプク() As String
            Get
                Return ResourceManager.GetString("頭痛歯痛トンプク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  顆粒わかもと に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 顆粒わかもと() As String
            Get
                Return ResourceManager.GetString("顆粒わかもと", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  養陰清肺シロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 養陰清肺シロップ() As String
            Get
                Return ResourceManager.GetString("養陰清肺シロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  駆熱散Ｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 駆熱散Ｓ() As String
            Get
                Return ResourceManager.GetString("駆熱散Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  高級ファイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 高級ファイン() As String
            Get
                Return ResourceManager.GetString("高級ファイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  鼻炎薬Ａクニヒロ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 鼻炎薬Ａクニヒロ() As String
            Get
                Return ResourceManager.GetString("鼻炎薬Ａクニヒロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  龍角散 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 龍角散() As String
            Get
                Return ResourceManager.GetString("龍角散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  龍角散せき止め錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 龍角散せき止め錠() As String
            Get
                Return ResourceManager.GetString("龍角散せき止め錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  龍角散ダイレクトスティック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 龍角散ダイレクトスティック() As String
            Get
                Return ResourceManager.GetString("龍角散ダイレクトスティック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  龍風散 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 龍風散() As String
            Get
                Return ResourceManager.GetString("龍風散", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
