Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  ピペリドレート塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペリドレート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピペリドレート塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビヘルス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビヘルス() As String
            Get
                Return ResourceManager.GetString("_ビヘルス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒベルナ散 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒベルナ散() As String
            Get
                Return ResourceManager.GetString("_ヒベルナ散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒベルナ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒベルナ注() As String
            Get
                Return ResourceManager.GetString("_ヒベルナ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒベルナ糖衣 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒベルナ糖衣() As String
            Get
                Return ResourceManager.GetString("_ヒベルナ糖衣", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒベンズ酸チペピジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒベンズ酸チペピジン() As String
            Get
                Return ResourceManager.GetString("_ヒベンズ酸チペピジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒベンズ酸プロメタジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒベンズ酸プロメタジン() As String
            Get
                Return ResourceManager.GetString("_ヒベンズ酸プロメタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビホープＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビホープＡ() As String
            Get
                Return ResourceManager.GetString("_ビホープＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒポカ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒポカ() As String
            Get
                Return ResourceManager.GetString("_ヒポカ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒポクライン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒポクライン注() As String
            Get
                Return ResourceManager.GetString("_ヒポクライン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒポテリオール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒポテリオール() As String
            Get
                Return ResourceManager.GetString("_ヒポテリオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビホナゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビホナゾール() As String
            Get
                Return ResourceManager.GetString("_ビホナゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビホナゾールクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビホナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_ビホナゾールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビホナゾール外用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビホナゾール外用液() As String
            Get
                Return ResourceManager.GetString("_ビホナゾール外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒポラール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒポラール() As String
            Get
                Return ResourceManager.GetString("_ヒポラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒマシ油 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒマシ油() As String
            Get
                Return ResourceManager.GetString("_ヒマシ油", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビマトプロスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビマトプロスト() As String
            Get
                Return ResourceManager.GetString("_ビマトプロスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビマトプロスト点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビマトプロスト点眼() As String
            Get
                Return ResourceManager.GetString("_ビマトプロスト点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピマリシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピマリシン() As String
            Get
                Return ResourceManager.GetString("_ピマリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピマリシン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピマリシン点眼() As String
            Get
                Return ResourceManager.GetString("_ピマリシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピマリシン眼軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピマリシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_ピマリシン眼軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビミジム点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビミジム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ビミジム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピミテスピブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピミテスピブ三角() As String
            Get
                Return ResourceManager.GetString("_ピミテスピブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビムパット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビムパット() As String
            Get
                Return ResourceManager.GetString("_ビムパット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビムパット点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビムパット点滴静注() As String
            Get
                Return ResourceManager.GetString("_ビムパット点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピムロ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピムロ() As String
            Get
                Return ResourceManager.GetString("_ピムロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビメキズマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビメキズマブ() As String
            Get
                Return ResourceManager.GetString("_ビメキズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピメノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピメノール() As String
            Get
                Return ResourceManager.GetString("_ピメノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピモジド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピモジド() As String
            Get
                Return ResourceManager.GetString("_ピモジド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピモベンダン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピモベンダン() As String
            Get
                Return ResourceManager.GetString("_ピモベンダン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビャクゴウ百合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビャクゴウ百合() As String
            Get
                Return ResourceManager.GetString("_ビャクゴウ百合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビャクジュツ白朮 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビャクジュツ白朮() As String
            Get
                Return ResourceManager.GetString("_ビャクジュツ白朮", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビャクシ白芷 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビャクシ白芷() As String
            Get
                Return ResourceManager.GetString("_ビャクシ白芷", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビャッコカニンジントウ白虎加人参湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビャッコカニンジントウ白虎加人参湯() As String
            Get
                Return ResourceManager.GetString("_ビャッコカニンジントウ白虎加人参湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビューシー配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビューシー配合() As String
            Get
                Return ResourceManager.GetString("_ビューシー配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒューマトロープ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒューマトロープ注() As String
            Get
                Return ResourceManager.GetString("_ヒューマトロープ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒューマリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒューマリン() As String
            Get
                Return ResourceManager.GetString("_ヒューマリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒューマログ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒューマログ注() As String
            Get
                Return ResourceManager.GetString("_ヒューマログ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒュミラ皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒュミラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ヒュミラ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒュンタラーゼ脳室内注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒュンタラーゼ脳室内注() As String
            Get
                Return ResourceManager.GetString("_ヒュンタラーゼ脳室内注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピヨコール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピヨコール() As String
            Get
                Return ResourceManager.GetString("_ピヨコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピラジナミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピラジナミド() As String
            Get
                Return ResourceManager.GetString("_ピラジナミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラス() As String
            Get
                Return ResourceManager.GetString("_ビラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラスチン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラスチン() As String
            Get
                Return ResourceManager.GetString("_ビラスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピラセタム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピラセタム() As String
            Get
                Return ResourceManager.GetString("_ピラセタム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラセプト についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラセプト() As String
            Get
                Return ResourceManager.GetString("_ビラセプト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラノア についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラノア() As String
            Get
                Return ResourceManager.GetString("_ビラノア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラフトビ三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラフトビ三角() As String
            Get
                Return ResourceManager.GetString("_ビラフトビ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピラマイド原末 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピラマイド原末() As String
            Get
                Return ResourceManager.GetString("_ピラマイド原末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピラミスチン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピラミスチン() As String
            Get
                Return ResourceManager.GetString("_ピラミスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビラミューン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビラミューン() As String
            Get
                Return ResourceManager.GetString("_ビラミューン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピラルビシン三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピラルビシン三角() As String
            Get
                Return ResourceManager.GetString("_ピラルビシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピランテルパモ酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピランテルパモ酸塩() As String
            Get
                Return ResourceManager.GetString("_ピランテルパモ酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビランテロールトリフェニル酢酸塩フルチカゾンフランカルボン酸エステル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビランテロールトリフェニル酢酸塩フルチカゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ビランテロールトリフェニル酢酸塩フルチカゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビリアード についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビリアード() As String
            Get
                Return ResourceManager.GetString("_ビリアード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリヴィジェン静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリヴィジェン静注() As String
            Get
                Return ResourceManager.GetString("_ピリヴィジェン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリカップル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリカップル() As String
            Get
                Return ResourceManager.GetString("_ピリカップル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリドキサール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリドキサール() As String
            Get
                Return ResourceManager.GetString("_ピリドキサール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリドキサールリン酸エステル水和物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリドキサールリン酸エステル水和物() As String
            Get
                Return ResourceManager.GetString("_ピリドキサールリン酸エステル水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリドキサール注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリドキサール注() As String
            Get
                Return ResourceManager.GetString("_ピリドキサール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリドキシン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリドキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピリドキシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリドスチグミン臭化物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリドスチグミン臭化物() As String
            Get
                Return ResourceManager.GetString("_ピリドスチグミン臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピリナジン末 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピリナジン末() As String
            Get
                Return ResourceManager.GetString("_ピリナジン末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビリンガル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビリンガル() As String
            Get
                Return ResourceManager.GetString("_ビリンガル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルシカイニド塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルシカイニド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピルシカイニド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルジカイニド塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルジカイニド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピルジカイニド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルシカイニド塩酸塩水和物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルシカイニド塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ピルシカイニド塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルジニック についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルジニック() As String
            Get
                Return ResourceManager.GetString("_ピルジニック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルスカミン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルスカミン() As String
            Get
                Return ResourceManager.GetString("_ヒルスカミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルダグリプチン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルダグリプチン() As String
            Get
                Return ResourceManager.GetString("_ビルダグリプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルダグリプチンメトホルミン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルダグリプチンメトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ビルダグリプチンメトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルタサ懸濁用 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルタサ懸濁用() As String
            Get
                Return ResourceManager.GetString("_ビルタサ懸濁用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルテプソ点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルテプソ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ビルテプソ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルドイド についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルドイド() As String
            Get
                Return ResourceManager.GetString("_ヒルドイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルトニン注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルトニン注() As String
            Get
                Return ResourceManager.GetString("_ヒルトニン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルトブルチニブ三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルトブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ピルトブルチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルトラルセン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルトラルセン() As String
            Get
                Return ResourceManager.GetString("_ビルトラルセン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルトリシド についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルトリシド() As String
            Get
                Return ResourceManager.GetString("_ビルトリシド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルナミン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルナミン() As String
            Get
                Return ResourceManager.GetString("_ヒルナミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルナミン筋注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルナミン筋注() As String
            Get
                Return ResourceManager.GetString("_ヒルナミン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルフェニドン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルフェニドン() As String
            Get
                Return ResourceManager.GetString("_ピルフェニドン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒルブリンＮ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒルブリンＮ() As String
            Get
                Return ResourceManager.GetString("_ヒルブリンＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルヘキサル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルヘキサル() As String
            Get
                Return ResourceManager.GetString("_ビルヘキサル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルミチンクリーム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルミチンクリーム() As String
            Get
                Return ResourceManager.GetString("_ビルミチンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピルメノール塩酸塩水和物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピルメノール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ピルメノール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビルレクス眼 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビルレクス眼() As String
            Get
                Return ResourceManager.GetString("_ビルレクス眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビレーズトリエアロスフィア についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビレーズトリエアロスフィア() As String
            Get
                Return ResourceManager.GetString("_ビレーズトリエアロスフィア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビレーズトリエアロスフィア吸入 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビレーズトリエアロスフィア吸入() As String
            Get
                Return ResourceManager.GetString("_ビレーズトリエアロスフィア吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレスパ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレスパ() As String
            Get
                Return ResourceManager.GetString("_ピレスパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレタニド についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレタニド() As String
            Get
                Return ResourceManager.GetString("_ピレタニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレチア細粒 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレチア細粒() As String
            Get
                Return ResourceManager.GetString("_ピレチア細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレチア錠 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレチア錠() As String
            Get
                Return ResourceManager.GetString("_ピレチア錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレチノール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレチノール() As String
            Get
                Return ResourceManager.GetString("_ピレチノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレノキシン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレノキシン() As String
            Get
                Return ResourceManager.GetString("_ピレノキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレノキシン点眼用 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレノキシン点眼用() As String
            Get
                Return ResourceManager.GetString("_ピレノキシン点眼用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレマイン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレマイン() As String
            Get
                Return ResourceManager.GetString("_ピレマイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレンゼール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレンゼール() As String
            Get
                Return ResourceManager.GetString("_ピレンゼール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレンゼピン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレンゼピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピレンゼピン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピレンゼピン塩酸塩水和物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピレンゼピン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ピレンゼピン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロアン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロアン() As String
            Get
                Return ResourceManager.GetString("_ピロアン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビロイ点滴静注三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビロイ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ビロイ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロカルピン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロカルピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピロカルピン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロキシカム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロキシカム() As String
            Get
                Return ResourceManager.GetString("_ピロキシカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロキシカム坐剤 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロキシカム坐剤() As String
            Get
                Return ResourceManager.GetString("_ピロキシカム坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビロスビット についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビロスビット() As String
            Get
                Return ResourceManager.GetString("_ビロスビット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロデイン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロデイン() As String
            Get
                Return ResourceManager.GetString("_ピロデイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロニック についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロニック() As String
            Get
                Return ResourceManager.GetString("_ピロニック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロヘプチン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロヘプチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピロヘプチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヒロポン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒロポン() As String
            Get
                Return ResourceManager.GetString("_ヒロポン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピロラクトン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピロラクトン() As String
            Get
                Return ResourceManager.GetString("_ピロラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビワヨウ枇杷葉 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビワヨウ枇杷葉() As String
            Get
                Return ResourceManager.GetString("_ビワヨウ枇杷葉", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピン() As String
            Get
                Return ResourceManager.GetString("_ピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンガスト についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンガスト() As String
            Get
                Return ResourceManager.GetString("_ビンガスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンクリスチン硫酸塩三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンクリスチン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ビンクリスチン硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンゼレックス皮下注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンゼレックス皮下注() As String
            Get
                Return ResourceManager.GetString("_ビンゼレックス皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンダケル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンダケル() As String
            Get
                Return ResourceManager.GetString("_ビンダケル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンデシン硫酸塩三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンデシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ビンデシン硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ピンドロール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピンドロール() As String
            Get
                Return ResourceManager.GetString("_ピンドロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンブラスチン硫酸塩三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンブラスチン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ビンブラスチン硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンマック についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンマック() As String
            Get
                Return ResourceManager.GetString("_ビンマック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ビンロウジ檳榔子 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビンロウジ檳榔子() As String
            Get
                Return ResourceManager.GetString("_ビンロウジ檳榔子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファーストシン静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファーストシン静注() As String
            Get
                Return ResourceManager.GetString("_ファーストシン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファースルー についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファースルー() As String
            Get
                Return ResourceManager.GetString("_ファースルー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファイバ静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファイバ静注() As String
            Get
                Return ResourceManager.GetString("_ファイバ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファスジル塩酸塩点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファスジル塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_ファスジル塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファスティック についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファスティック() As String
            Get
                Return ResourceManager.GetString("_ファスティック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファセンラ皮下注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファセンラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ファセンラ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファソレミン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファソレミン() As String
            Get
                Return ResourceManager.GetString("_ファソレミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファダプス についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファダプス() As String
            Get
                Return ResourceManager.GetString("_ファダプス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファビハルタ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファビハルタ() As String
            Get
                Return ResourceManager.GetString("_ファビハルタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファビピラビル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファビピラビル() As String
            Get
                Return ResourceManager.GetString("_ファビピラビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファビ点鼻 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファビ点鼻() As String
            Get
                Return ResourceManager.GetString("_ファビ点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファブラザイム点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファブラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ファブラザイム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファボワール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファボワール() As String
            Get
                Return ResourceManager.GetString("_ファボワール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファムシクロビル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファムシクロビル() As String
            Get
                Return ResourceManager.GetString("_ファムシクロビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファムビル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファムビル() As String
            Get
                Return ResourceManager.GetString("_ファムビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモガスト についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモガスト() As String
            Get
                Return ResourceManager.GetString("_ファモガスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモスタジン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモスタジン() As String
            Get
                Return ResourceManager.GetString("_ファモスタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモター配合 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモター配合() As String
            Get
                Return ResourceManager.GetString("_ファモター配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモター配合Ａ８１ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモター配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("_ファモター配合Ａ８１", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモチジン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモチジン() As String
            Get
                Return ResourceManager.GetString("_ファモチジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファモチジン注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファモチジン注() As String
            Get
                Return ResourceManager.GetString("_ファモチジン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファリーダック三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファリーダック三角() As String
            Get
                Return ResourceManager.GetString("_ファリーダック三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファリシマブ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファリシマブ() As String
            Get
                Return ResourceManager.GetString("_ファリシマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルキサシン点眼 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_ファルキサシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルケンテープ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルケンテープ() As String
            Get
                Return ResourceManager.GetString("_ファルケンテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルコバ点眼 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルコバ点眼() As String
            Get
                Return ResourceManager.GetString("_ファルコバ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルジー についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルジー() As String
            Get
                Return ResourceManager.GetString("_ファルジー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルジン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルジン() As String
            Get
                Return ResourceManager.GetString("_ファルジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルチモ点眼 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルチモ点眼() As String
            Get
                Return ResourceManager.GetString("_ファルチモ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルネシル酸プレドニゾロン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルネシル酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_ファルネシル酸プレドニゾロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルネゾンゲル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルネゾンゲル() As String
            Get
                Return ResourceManager.GetString("_ファルネゾンゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルプリル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルプリル() As String
            Get
                Return ResourceManager.GetString("_ファルプリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルラックス についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルラックス() As String
            Get
                Return ResourceManager.GetString("_ファルラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファルロジン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファルロジン() As String
            Get
                Return ResourceManager.GetString("_ファルロジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファレカルシトリオール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファレカルシトリオール() As String
            Get
                Return ResourceManager.GetString("_ファレカルシトリオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファレスタック についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファレスタック() As String
            Get
                Return ResourceManager.GetString("_ファレスタック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファロペネムナトリウム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファロペネムナトリウム() As String
            Get
                Return ResourceManager.GetString("_ファロペネムナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファロペネムナトリウム水和物 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファロペネムナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ファロペネムナトリウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファロム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファロム() As String
            Get
                Return ResourceManager.GetString("_ファロム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンガード点滴 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンガード点滴() As String
            Get
                Return ResourceManager.GetString("_ファンガード点滴", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンギゾン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンギゾン() As String
            Get
                Return ResourceManager.GetString("_ファンギゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンギゾン注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンギゾン注() As String
            Get
                Return ResourceManager.GetString("_ファンギゾン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンテゾール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンテゾール() As String
            Get
                Return ResourceManager.GetString("_ファンテゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンデヒーデ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンデヒーデ() As String
            Get
                Return ResourceManager.GetString("_ファンデヒーデ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ファンミル についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ファンミル() As String
            Get
                Return ResourceManager.GetString("_ファンミル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィアスプ注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィアスプ注() As String
            Get
                Return ResourceManager.GetString("_フィアスプ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィオランス についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィオランス() As String
            Get
                Return ResourceManager.GetString("_フィオランス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィコンパ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィコンパ() As String
            Get
                Return ResourceManager.GetString("_フィコンパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィコンパ点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィコンパ点滴静注() As String
            Get
                Return ResourceManager.GetString("_フィコンパ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィズリン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィズリン() As String
            Get
                Return ResourceManager.GetString("_フィズリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィダキソマイシン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィダキソマイシン() As String
            Get
                Return ResourceManager.GetString("_フィダキソマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ブイタマークリーム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブイタマークリーム() As String
            Get
                Return ResourceManager.GetString("_ブイタマークリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィトナジオン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィトナジオン() As String
            Get
                Return ResourceManager.GetString("_フィトナジオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィナステリド についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィナステリド() As String
            Get
                Return ResourceManager.GetString("_フィナステリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィニバックス点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィニバックス点滴静注() As String
            Get
                Return ResourceManager.GetString("_フィニバックス点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィネレノン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィネレノン() As String
            Get
                Return ResourceManager.GetString("_フィネレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ブイフェンド についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブイフェンド() As String
            Get
                Return ResourceManager.GetString("_ブイフェンド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ブイフェンド静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブイフェンド静注() As String
            Get
                Return ResourceManager.GetString("_ブイフェンド静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィブラスト についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィブラスト() As String
            Get
                Return ResourceManager.GetString("_フィブラスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィブリノゲンHT静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィブリノゲンHT静注() As String
            Get
                Return ResourceManager.GetString("_フィブリノゲンHT静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィブロガミンP静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィブロガミンP静注() As String
            Get
                Return ResourceManager.GetString("_フィブロガミンP静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィラジル皮下注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィラジル皮下注() As String
            Get
                Return ResourceManager.GetString("_フィラジル皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィルグラスチム注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィルグラスチム注() As String
            Get
                Return ResourceManager.GetString("_フィルグラスチム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィルゴチニブマレイン酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィルゴチニブマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_フィルゴチニブマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィンゴリモド塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィンゴリモド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フィンゴリモド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フィンテプラ についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フィンテプラ() As String
            Get
                Return ResourceManager.GetString("_フィンテプラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェアストン三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェアストン三角() As String
            Get
                Return ResourceManager.GetString("_フェアストン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェインジェクト静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェインジェクト静注() As String
            Get
                Return ResourceManager.GetString("_フェインジェクト静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェキソフェナジン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェキソフェナジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フェキソフェナジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェキソフェナジン塩酸塩塩酸プソイドエフェドリン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェキソフェナジン塩酸塩塩酸プソイドエフェドリン() As String
            Get
                Return ResourceManager.GetString("_フェキソフェナジン塩酸塩塩酸プソイドエフェドリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェジン静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェジン静注() As String
            Get
                Return ResourceManager.GetString("_フェジン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェスゴ配合皮下注三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェスゴ配合皮下注三角() As String
            Get
                Return ResourceManager.GetString("_フェスゴ配合皮下注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェソテロジンフマル酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェソテロジンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_フェソテロジンフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェソロデックス筋注三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェソロデックス筋注三角() As String
            Get
                Return ResourceManager.GetString("_フェソロデックス筋注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェトロージャ点滴静注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェトロージャ点滴静注() As String
            Get
                Return ResourceManager.GetString("_フェトロージャ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェナシドン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェナシドン() As String
            Get
                Return ResourceManager.GetString("_フェナシドン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フエナゾールクリーム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フエナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_フエナゾールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フエナゾール軟膏 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フエナゾール軟膏() As String
            Get
                Return ResourceManager.GetString("_フエナゾール軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェナゾックス についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェナゾックス() As String
            Get
                Return ResourceManager.GetString("_フェナゾックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニタレン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニタレン() As String
            Get
                Return ResourceManager.GetString("_フェニタレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニトイン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニトイン() As String
            Get
                Return ResourceManager.GetString("_フェニトイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニラミン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニラミン() As String
            Get
                Return ResourceManager.GetString("_フェニラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニル酪酸ナトリウム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニル酪酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_フェニル酪酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニレフリン塩酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニレフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フェニレフリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェニレン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェニレン() As String
            Get
                Return ResourceManager.GetString("_フェニレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェネルミン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェネルミン() As String
            Get
                Return ResourceManager.GetString("_フェネルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノール() As String
            Get
                Return ResourceManager.GetString("_フェノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノールスルホンフタレイン注 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノールスルホンフタレイン注() As String
            Get
                Return ResourceManager.GetString("_フェノールスルホンフタレイン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノテロール臭化水素酸塩 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノテロール臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_フェノテロール臭化水素酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノトリン についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノトリン() As String
            Get
                Return ResourceManager.GetString("_フェノトリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノバール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノバール() As String
            Get
                Return ResourceManager.GetString("_フェノバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノバール注射液 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノバール注射液() As String
            Get
                Return ResourceManager.GetString("_フェノバール注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノバルビタール についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノバルビタール() As String
            Get
                Return ResourceManager.GetString("_フェノバルビタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノバルビタールナトリウム についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノバルビタールナトリウム() As String
            Get
                Return ResourceManager.GetString("_フェノバルビタールナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノフィブラート についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノフィブラート() As String
            Get
                Return ResourceManager.GetString("_フェノフィブラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェノルルン三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェノルルン三角() As String
            Get
                Return ResourceManager.GetString("_フェノルルン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェブキソスタット についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェブキソスタット() As String
            Get
                Return ResourceManager.GetString("_フェブキソスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェブリク についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェブリク() As String
            Get
                Return ResourceManager.GetString("_フェブリク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  フェマーラ三角 についてのローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フェマーラ三角() As String
            Get
                Return ResourceManager.GetString("_フェマーラ三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
