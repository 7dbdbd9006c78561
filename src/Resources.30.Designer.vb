Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property _ペセタ() As String
            Get
                Return ResourceManager.GetString("_ペセタ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベセラール() As String
            Get
                Return ResourceManager.GetString("_ベセラール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベセルナクリーム() As String
            Get
                Return ResourceManager.GetString("_ベセルナクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタイン() As String
            Get
                Return ResourceManager.GetString("_ベタイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタキール() As String
            Get
                Return ResourceManager.GetString("_ベタキール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタキール点眼() As String
            Get
                Return ResourceManager.GetString("_ベタキール点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタキソロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタキソロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタキソロール点眼() As String
            Get
                Return ResourceManager.GetString("_ベタキソロール点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタキソン点眼() As String
            Get
                Return ResourceManager.GetString("_ベタキソン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベダキリンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ベダキリンフマル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタセレミン配合() As String
            Get
                Return ResourceManager.GetString("_ベタセレミン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタナミン() As String
            Get
                Return ResourceManager.GetString("_ベタナミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタニス() As String
            Get
                Return ResourceManager.GetString("_ベタニス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタネコール塩化物() As String
            Get
                Return ResourceManager.GetString("_ベタネコール塩化物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタヒスチンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタヒスチンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタフェロン皮下注() As String
            Get
                Return ResourceManager.GetString("_ベタフェロン皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタフルゾン() As String
            Get
                Return ResourceManager.GetString("_ベタフルゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタマック() As String
            Get
                Return ResourceManager.GetString("_ベタマック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンｄクロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンｄクロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンｄマレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンｄマレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンジプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンジプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンジプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンジプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンリン酸エステルＮａＰＦ眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンリン酸エステルＮａＰＦ眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾンリン酸エステルナトリウムフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾンリン酸エステルナトリウムフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン吉草酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン吉草酸エステルゲンタマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン吉草酸エステルゲンタマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン吉草酸エステルフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン吉草酸エステルフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン酢酸エステルベタメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン酢酸エステルベタメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン酪酸エステルプロピオン酸エステルローション() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン酪酸エステルプロピオン酸エステルローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメタゾン酪酸エステルプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_ベタメタゾン酪酸エステルプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベタメノール() As String
            Get
                Return ResourceManager.GetString("_ベタメノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペチジン塩酸塩レバロルファン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_ペチジン塩酸塩レバロルファン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペチジン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_ペチジン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペチロルファン注() As String
            Get
                Return ResourceManager.GetString("_ペチロルファン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベック() As String
            Get
                Return ResourceManager.GetString("_ベック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベトネベート() As String
            Get
                Return ResourceManager.GetString("_ベトネベート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベトネベートＮ() As String
            Get
                Return ResourceManager.GetString("_ベトネベートＮ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベトノバールＧ() As String
            Get
                Return ResourceManager.GetString("_ベトノバールＧ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベトプティック点眼() As String
            Get
                Return ResourceManager.GetString("_ベトプティック点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベドリズマブ() As String
            Get
                Return ResourceManager.GetString("_ベドリズマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナ() As String
            Get
                Return ResourceManager.GetString("_ベナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナゼップ() As String
            Get
                Return ResourceManager.GetString("_ベナゼップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナゼプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベナゼプリル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナパスタ軟膏() As String
            Get
                Return ResourceManager.GetString("_ベナパスタ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナピー() As String
            Get
                Return ResourceManager.GetString("_ベナピー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナリール() As String
            Get
                Return ResourceManager.GetString("_ベナリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナンザール() As String
            Get
                Return ResourceManager.GetString("_ベナンザール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナンザ点眼() As String
            Get
                Return ResourceManager.GetString("_ベナンザ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナンジール() As String
            Get
                Return ResourceManager.GetString("_ベナンジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベナンバックス注() As String
            Get
                Return ResourceManager.GetString("_ベナンバックス注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベニジピン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペニシラミン() As String
            Get
                Return ResourceManager.GetString("_ペニシラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベニトーワ() As String
            Get
                Return ResourceManager.GetString("_ベニトーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペニフォー() As String
            Get
                Return ResourceManager.GetString("_ペニフォー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネキサート塩酸塩ベータデクス() As String
            Get
                Return ResourceManager.GetString("_ベネキサート塩酸塩ベータデクス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネクレクスタ三角() As String
            Get
                Return ResourceManager.GetString("_ベネクレクスタ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネシッド() As String
            Get
                Return ResourceManager.GetString("_ベネシッド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネット() As String
            Get
                Return ResourceManager.GetString("_ベネット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネトクラクス三角() As String
            Get
                Return ResourceManager.GetString("_ベネトクラクス三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネトリン() As String
            Get
                Return ResourceManager.GetString("_ベネトリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネフィクス静注() As String
            Get
                Return ResourceManager.GetString("_ベネフィクス静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベネン() As String
            Get
                Return ResourceManager.GetString("_ベネン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベノキシール点眼() As String
            Get
                Return ResourceManager.GetString("_ベノキシール点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベノジール() As String
            Get
                Return ResourceManager.GetString("_ベノジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパアクト配合() As String
            Get
                Return ResourceManager.GetString("_ヘパアクト配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベハイド() As String
            Get
                Return ResourceManager.GetString("_ベハイド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベハイドＲＡ配合() As String
            Get
                Return ResourceManager.GetString("_ベハイドＲＡ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベバシズマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ベバシズマブBS点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパダーム() As String
            Get
                Return ResourceManager.GetString("_ヘパダーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパフィルド透析用() As String
            Get
                Return ResourceManager.GetString("_ヘパフィルド透析用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパフラッシュ() As String
            Get
                Return ResourceManager.GetString("_ヘパフラッシュ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンCａ注() As String
            Get
                Return ResourceManager.GetString("_ヘパリンCａ注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンNaロック() As String
            Get
                Return ResourceManager.GetString("_ヘパリンNaロック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンNa注() As String
            Get
                Return ResourceManager.GetString("_ヘパリンNa注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンＺ() As String
            Get
                Return ResourceManager.GetString("_ヘパリンＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンカルシウム注() As String
            Get
                Return ResourceManager.GetString("_ヘパリンカルシウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("_ヘパリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパリン類似物質() As String
            Get
                Return ResourceManager.GetString("_ヘパリン類似物質", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘパンＥＤ配合内用剤() As String
            Get
                Return ResourceManager.GetString("_ヘパンＥＤ配合内用剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベバントロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベバントロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベピオゲル() As String
            Get
                Return ResourceManager.GetString("_ベピオゲル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペピミドール() As String
            Get
                Return ResourceManager.GetString("_ペピミドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペフィシチニブ臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_ペフィシチニブ臭化水素酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプシド三角() As String
            Get
                Return ResourceManager.GetString("_ベプシド三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプシド注三角() As String
            Get
                Return ResourceManager.GetString("_ベプシド注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘブスブリンIH静注() As String
            Get
                Return ResourceManager.GetString("_ヘブスブリンIH静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘブスブリン筋注() As String
            Get
                Return ResourceManager.GetString("_ヘブスブリン筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘプセラ() As String
            Get
                Return ResourceManager.GetString("_ヘプセラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘプタバックスII水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_ヘプタバックスII水性懸濁注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプラリード() As String
            Get
                Return ResourceManager.GetString("_ベプラリード", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプリコール() As String
            Get
                Return ResourceManager.GetString("_ベプリコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプリジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベプリジル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベプリジル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ベプリジル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペプレオ注三角() As String
            Get
                Return ResourceManager.GetString("_ペプレオ注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘプロニカート() As String
            Get
                Return ResourceManager.GetString("_ヘプロニカート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペプロマイシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ペプロマイシン硫酸塩三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘブン() As String
            Get
                Return ResourceManager.GetString("_ヘブン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペペシン() As String
            Get
                Return ResourceManager.GetString("_ペペシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベベロン() As String
            Get
                Return ResourceManager.GetString("_ベベロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベポタスチンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ベポタスチンベシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペマジール三角() As String
            Get
                Return ResourceManager.GetString("_ペマジール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペマフィブラート() As String
            Get
                Return ResourceManager.GetString("_ペマフィブラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘマレキート() As String
            Get
                Return ResourceManager.GetString("_ヘマレキート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘマンジオル() As String
            Get
                Return ResourceManager.GetString("_ヘマンジオル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミガチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ペミガチニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミストメルク() As String
            Get
                Return ResourceManager.GetString("_ペミストメルク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミラストン() As String
            Get
                Return ResourceManager.GetString("_ペミラストン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミラストン点眼() As String
            Get
                Return ResourceManager.GetString("_ペミラストン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミリドン点眼() As String
            Get
                Return ResourceManager.GetString("_ペミリドン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミロラストＫ() As String
            Get
                Return ResourceManager.GetString("_ペミロラストＫ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミロラストＫ点眼() As String
            Get
                Return ResourceManager.GetString("_ペミロラストＫ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペミロラストカリウム() As String
            Get
                Return ResourceManager.GetString("_ペミロラストカリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘミン() As String
            Get
                Return ResourceManager.GetString("_ヘミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペムブロリズマブ三角() As String
            Get
                Return ResourceManager.GetString("_ペムブロリズマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘムライブラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ヘムライブラ皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベムラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("_ベムラフェニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベムリディ() As String
            Get
                Return ResourceManager.GetString("_ベムリディ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペメトレキセド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ペメトレキセド点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモクロン() As String
            Get
                Return ResourceManager.GetString("_ヘモクロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _へモコアグラーゼ() As String
            Get
                Return ResourceManager.GetString("_へモコアグラーゼ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモザ() As String
            Get
                Return ResourceManager.GetString("_ヘモザ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモジャスト() As String
            Get
                Return ResourceManager.GetString("_ヘモジャスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモタイト() As String
            Get
                Return ResourceManager.GetString("_ヘモタイト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモナーゼ配合() As String
            Get
                Return ResourceManager.GetString("_ヘモナーゼ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモポリゾン軟膏() As String
            Get
                Return ResourceManager.GetString("_ヘモポリゾン軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモリール() As String
            Get
                Return ResourceManager.GetString("_ヘモリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモリサット() As String
            Get
                Return ResourceManager.GetString("_ヘモリサット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペモリン() As String
            Get
                Return ResourceManager.GetString("_ペモリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモリンガル舌下() As String
            Get
                Return ResourceManager.GetString("_ヘモリンガル舌下", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘモレックス軟膏() As String
            Get
                Return ResourceManager.GetString("_ヘモレックス軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラグルセラーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_ベラグルセラーゼアルファ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラサスＬＡ() As String
            Get
                Return ResourceManager.GetString("_ベラサスＬＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラストリン() As String
            Get
                Return ResourceManager.GetString("_ベラストリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペラゾリン三角() As String
            Get
                Return ResourceManager.GetString("_ペラゾリン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラチン() As String
            Get
                Return ResourceManager.GetString("_ベラチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラドルリン() As String
            Get
                Return ResourceManager.GetString("_ベラドルリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペラニンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_ペラニンデポー筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラパミル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベラパミル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラパミル塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("_ベラパミル塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペラプリン() As String
            Get
                Return ResourceManager.GetString("_ペラプリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラプロストＮａ() As String
            Get
                Return ResourceManager.GetString("_ベラプロストＮａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラプロストナトリウム() As String
            Get
                Return ResourceManager.GetString("_ベラプロストナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベラホルテン() As String
            Get
                Return ResourceManager.GetString("_ベラホルテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペラミビル水和物() As String
            Get
                Return ResourceManager.GetString("_ペラミビル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペランパネル水和物() As String
            Get
                Return ResourceManager.GetString("_ペランパネル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリアクチン() As String
            Get
                Return ResourceManager.GetString("_ペリアクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリアス() As String
            Get
                Return ResourceManager.GetString("_ペリアス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリアトールＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベリアトールＳＲ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリーズ() As String
            Get
                Return ResourceManager.GetString("_ベリーズ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリオクリン歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("_ペリオクリン歯科用軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリキューボ() As String
            Get
                Return ResourceManager.GetString("_ベリキューボ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリシット() As String
            Get
                Return ResourceManager.GetString("_ペリシット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリセート腹膜透析液() As String
            Get
                Return ResourceManager.GetString("_ペリセート腹膜透析液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリゼリン() As String
            Get
                Return ResourceManager.GetString("_ペリゼリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリチーム配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ベリチーム配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリナートP静注() As String
            Get
                Return ResourceManager.GetString("_ベリナートP静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリナート皮下注() As String
            Get
                Return ResourceManager.GetString("_ベリナート皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリフィール歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("_ペリフィール歯科用軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリプラストPコンビセット() As String
            Get
                Return ResourceManager.GetString("_ベリプラストPコンビセット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベリムマブ() As String
            Get
                Return ResourceManager.GetString("_ベリムマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリンシール() As String
            Get
                Return ResourceManager.GetString("_ペリンシール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリンドプリル() As String
            Get
                Return ResourceManager.GetString("_ペリンドプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペリンドプリルエルブミン() As String
            Get
                Return ResourceManager.GetString("_ペリンドプリルエルブミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルイシグアト() As String
            Get
                Return ResourceManager.GetString("_ベルイシグアト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルカラート() As String
            Get
                Return ResourceManager.GetString("_ペルカラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルキシール() As String
            Get
                Return ResourceManager.GetString("_ペルキシール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルクスロン() As String
            Get
                Return ResourceManager.GetString("_ベルクスロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルグフォルム() As String
            Get
                Return ResourceManager.GetString("_ベルグフォルム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルケイド注三角() As String
            Get
                Return ResourceManager.GetString("_ベルケイド注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルゴリド() As String
            Get
                Return ResourceManager.GetString("_ペルゴリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルゴリドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ペルゴリドメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルゴリン() As String
            Get
                Return ResourceManager.GetString("_ペルゴリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルサール() As String
            Get
                Return ResourceManager.GetString("_ペルサール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルサン() As String
            Get
                Return ResourceManager.GetString("_ベルサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルサンチン() As String
            Get
                Return ResourceManager.GetString("_ペルサンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルジピン() As String
            Get
                Return ResourceManager.GetString("_ペルジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルジピン注射液() As String
            Get
                Return ResourceManager.GetString("_ペルジピン注射液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルスサイド() As String
            Get
                Return ResourceManager.GetString("_ヘルスサイド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルソムラ() As String
            Get
                Return ResourceManager.GetString("_ベルソムラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルタゾン三角() As String
            Get
                Return ResourceManager.GetString("_ペルタゾン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルチスタン() As String
            Get
                Return ResourceManager.GetString("_ペルチスタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルツズマブトラスツズマブボルヒアルロニダーゼアルファ三角() As String
            Get
                Return ResourceManager.GetString("_ペルツズマブトラスツズマブボルヒアルロニダーゼアルファ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルツズマブ三角() As String
            Get
                Return ResourceManager.GetString("_ペルツズマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルツベース() As String
            Get
                Return ResourceManager.GetString("_ヘルツベース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルテッサ() As String
            Get
                Return ResourceManager.GetString("_ベルテッサ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルテポルフィン() As String
            Get
                Return ResourceManager.GetString("_ベルテポルフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルデリール() As String
            Get
                Return ResourceManager.GetString("_ベルデリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルトリド() As String
            Get
                Return ResourceManager.GetString("_ベルトリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルナール() As String
            Get
                Return ResourceManager.GetString("_ベルナール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルニコア椎間板注() As String
            Get
                Return ResourceManager.GetString("_ヘルニコア椎間板注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルパミン() As String
            Get
                Return ResourceManager.GetString("_ヘルパミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルフェナジン() As String
            Get
                Return ResourceManager.GetString("_ペルフェナジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルベゾロンＦ点眼点鼻() As String
            Get
                Return ResourceManager.GetString("_ベルベゾロンＦ点眼点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルベゾロン眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_ベルベゾロン眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルベッサー() As String
            Get
                Return ResourceManager.GetString("_ヘルベッサー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルベッサー注射用() As String
            Get
                Return ResourceManager.GetString("_ヘルベッサー注射用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルベリン塩化物水和物() As String
            Get
                Return ResourceManager.GetString("_ベルベリン塩化物水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルベリン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_ベルベリン硫酸塩注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルベロン内用() As String
            Get
                Return ResourceManager.GetString("_ベルベロン内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルボッツ() As String
            Get
                Return ResourceManager.GetString("_ヘルボッツ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルマックス() As String
            Get
                Return ResourceManager.GetString("_ペルマックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルミチンＳ坐剤() As String
            Get
                Return ResourceManager.GetString("_ヘルミチンＳ坐剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペルミルチン() As String
            Get
                Return ResourceManager.GetString("_ペルミルチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルモスジルメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ベルモスジルメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベルラー() As String
            Get
                Return ResourceManager.GetString("_ベルラー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ヘルラート() As String
            Get
                Return ResourceManager.GetString("_ヘルラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ベレキシブル三角() As String
            Get
                Return ResourceManager.GetString("_ベレキシブル三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペレックス１６() As String
            Get
                Return ResourceManager.GetString("_ペレックス１６", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペレックス配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ペレックス配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ペレトン() As String
            Get
                Return ResourceManager.GetString("_ペレトン", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
