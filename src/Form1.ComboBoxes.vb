Partial Public Class Form
  Inherits System.Windows.Forms.Form

#Region " コンボボックス関連プロシージャ "

  ''' <summary>
  ''' 施設区分コンボボックス選択時処理
  ''' </summary>
  Private Sub cobCategori_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobCategori.SelectedIndexChanged
    'Combo配列
    Dim strCombo() As String = {}
    ' Clearing here, before any discipline test, is what empties the list when no block applies.
    ' strCombo starts as an empty array, so an unmatched category makes AddRange add nothing. For
    ' example, 水門設備 followed by ダム施工機械設備 under mechanical leaves cobDrawCategori empty.
    Me.cobDrawCategori.Items.Clear()

    ' The three discipline blocks are separate If statements rather than ElseIf, so each one is
    ' tested in turn. A block fills the drawing list only while its own radio button is checked.
    ' This handler is wired to the category combo alone, not to the radio buttons, so switching
    ' discipline does not rebuild the drawing list here.
    If rdbCAD土木.Checked = True Then
      ' Each Case compares the combo's Text with a literal string. The item text loaded into
      ' cobCategori must match these literals character for character, or no Case is taken.
      Select Case Me.cobCategori.Text
        Case "道路設計"
          ' The list is cleared inside the matching Case, before the new array is assigned. That
          ' way the AddRange after End Select appends to an empty list.
          Me.cobDrawCategori.Items.Clear()
          ' These names are also the keys that cobDrawCategori_SelectedIndexChanged looks up, so
          ' each must match a Case there to get a drawing-type code. For example, 平面図 chosen under
          ' 道路設計 gives PL.
          strCombo = {"位置図", "交差点位置図", "平面図", "縦断図", "標準横断図", "横断図",
                      "土積図", "小構造物図", "用排水系統図", "用排水工詳細図"}
        ' A drawing name that appears in several categories, such as 位置図, gets one code per
        ' discipline. Its code depends only on the name and the checked discipline, not on which
        ' category loaded it.
        Case "地下構造物設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "埋設物件平面図", "一般平面図", "一般縦断図", "標準横断図", "仮設全体平面図", _
                      "仮設全体縦断図", "仮設横断図", "用排水系統図", "構造図", "配筋図", "管路部構造図", _
                      "特殊部構造図", "特殊部配筋図", "付属物設計図", "構造詳細図防水工", "構造詳細図継手", "構造詳細図排水", _
                      "細部構造部", "仮設構造部"}
        Case "地下駐車場設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体一般図", "構造一般図", "配筋図", "防水工図防水工", "防水工図継手", _
                      "防水工図排水", "細部詳細図"}
        ' This is the longest civil list, at 28 items. 地質・土質縦断図 maps to GF and 本体工補強鉄筋図 to RS in
        ' the civil code table.
        Case "トンネル構造物設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "平面図", "全体一般図", "道路線形図", "縦断図", "標準横断図", _
                      "地質平面図", "地質・土質縦断図", "標準断面図", "トンネル標準断面図", "坑門工一般図", "用排水系統図", _
                      "セグメント配置図", "立坑仮設構造物一般図", "小構造物図", "セグメント構造一般図", "支保工詳細図", "坑門工構造詳細図", _
                      "本体工補強鉄筋図", "セグメント配筋図", "二次覆工配筋図", "用排水工詳細図", "防水工図防水工", "防水工図継手", _
                      "防水工図排水", "舗装工詳細図", "構造物詳細図", "仮設工詳細図"}
        ' 線形図 is written without the 道路 prefix here, so it takes the AL code instead of the AR
        ' that 道路線形図 gets under トンネル構造物設計.
        Case "橋梁設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "線形図", "上部工構造一般図", "下部工構造一般図橋台", "下部工構造一般図橋脚", _
                      "下部工構造一般図基礎", "上部工構造図主げた", "上部工構造図横げた", "上部工構造図対傾構", "上部工構造図横構", "上部工構造図主構", _
                      "上部工構造図床組", "上部工構造図床版", "上部工構造図支承", "上部工構造図伸縮装置", "上部工構造図排水装置", "上部工構造図高欄防護柵", _
                      "上部工構造図遮音壁", "上部工構造図検査路", "上部工構造図製作キャンバー", "上部工構造図応力図", "上部工構造図施工要領", "上部工構造図検査路", _
                      "下部工構造図橋台", "下部工構造図橋脚", "下部工構造図基礎", "仮設構造図"}
        Case "河川構造物設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "平面図", "縦断図", "横断図", "土木図", "本体工一般図", _
                      "一般図", "本体工詳細図", "基礎工詳細図", "付帯工詳細図", "配筋図", "仮設構造物詳細図"}
        Case "海岸構造物設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体平面図", "標準断面図", "縦断図", "横断図", "土工図", _
                      "本体工一般図", "本体工詳細図", "基礎工詳細図", "付帯工詳細図", "配筋図", "仮設構造物詳細図"}
        Case "砂防構造物設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "平面図", "縦断図", "横断図", "堆砂地横断図", "掘削横断図", _
                      "施工計画図", "水替え工法図", "打設順序図", "構造図", "基礎工一般図", "付帯物詳細図", _
                      "仮設工詳細図"}
        Case "ダム本体構造設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体図", "堤体平面図", "縦断図", "堤体上流面図", "堤体下流面図", _
                      "堤体標準断面図", "堤体横断面図", "一般図", "構造図", "配筋図", "基礎工処理計画図", _
                      "その他施設図付帯設備用", "付帯構造物図"}
        Case "宅地開発設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "現況地形図", "土地利用計画図", "平面図", "造成計画平面図", "擁壁平面図", _
                      "排水平面図", "縦断図", "横断図", "排水構造図", "擁壁構造図"}
        Case "管路設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "系統図", "平面図", "縦断図", "横断図", "構造図", "仮設図"}

      End Select
      ' AddRange keeps array order, so the location map is always the first drawing type shown.
      ' For example, choosing 管路設計 leaves exactly seven items in cobDrawCategori.
      Me.cobDrawCategori.Items.AddRange(strCombo)
    End If

    ' Mechanical equipment categories use the same Clear, then assign, then AddRange order as the
    ' civil block.
    If rdbCAD機械.Checked = True Then
      ' Like the civil block, this compares the combo's Text with literal strings. Any category
      ' the combo offers without a Case here ends with the list cleared and empty.
      Select Case Me.cobCategori.Text
        Case "水門設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "平面図", "全体図", "一般図", "水密詳細図", "関係寸法図", "構造詳細図", "機械詳細図", "電気関連図"}
        Case "揚排水ポンプ設備"
          Me.cobDrawCategori.Items.Clear()
          ' These names are looked up in the mechanical table of the drawing-type handler. For
          ' example, 据付平面図 maps to PL, 単線結線図 to CD and 配管図 to PA.
          strCombo = {"位置図", "一般図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "設備系統図", "単線結線図", "配管図", "配線図", "機械詳細図",
                      "電気関連図"}
        Case "トンネル換気設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "基礎図", "設備系統図", "単線結線図", "配管図", "配線図", "機械詳細図",
                      "電気関連図"}
        Case "トンネル非常用施設"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "割付図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "設備系統図", "単線結線図",
                      "配管図", "配線図", "機械詳細図", "電気関連図"}
        Case "消融雪設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "設備系統図", "単線結線図", "配管図",
                      "機械詳細図", "電気関連図"}
        Case "道路排水設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "単線結線図", "配管図", "機械詳細図",
                      "電気関連図"}
        Case "共同溝付帯設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "設備系統図", "単線結線図", "配管図",
                      "配線図", "機械詳細図", "電気関連図"}
        Case "遠隔操作監視設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "設備系統図", "単線結線図", "配線図", "機械詳細図", _
                      "電気関連図"}
        Case "車両計測設備"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "一般図", "据付平面図", "据付断面図", "基礎図", "配管系統図", "設備系統図", "単線結線図", _
                      "配線図", "機械詳細図", "電気関連図", "舗装詳細図"}
      End Select
      ' Adds the mechanical list in the order written, after the Clear in the matching Case.
      Me.cobDrawCategori.Items.AddRange(strCombo)
    End If

    ' Electrical and communications categories use the same Clear, then assign, then AddRange
    ' order as the other two blocks.
    If rdbCAD電気.Checked = True Then
      ' Names loaded here go to the electrical table, whose Case Else turns any unlisted name into
      ' EF. The codes therefore group drawings rather than telling individual names apart.
      Select Case Me.cobCategori.Text
        Case "受変電施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "単線結線図", "機器間配線図", "機器等据付図", "据付基礎図", _
                      "装柱図", "配管配線図"}
        Case "トンネル防災施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "トンネル平面図", "トンネル坑口平面図", "システム系統図", "単線結線図", "機器間配線図", _
                      "機器等配置平面図", "機器等据付図", "据付基礎図", "装柱図", "配管配線図"}
        Case "照明施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "照明灯配置配線図", "照明柱据付図", "配線系統図", "盤外形および盤内結線図", "引込柱姿図", _
                      "配管配線図"}
        Case "共同溝電気施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体系統図", "単線結線図", "機器間配線図", "機器等配置図", "機器等据付図", _
                      "配管配線図"}
        Case "配電線路設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "配電線平面図", "配電線経路図", "建柱図", "装柱図", "配管配線図"}
        Case "単信無線施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "回線系統図", "見通し図", "敷地平面図", "機器構成図", "機器配置図", _
                      "機器据付図", "空中線取付図", "空中線系統図", "配線系統図", "配管配線図"}
        Case "テレメータ警報施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "回線系統図", "見通し図", "敷地平面図", "機器構成図", "機器配置図", _
                      "機器据付図", "空中線取付図", "空中線系統図", "配線系統図", "配管配線図"}
        Case "多重無線施設設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "回線系統図", "見通し図", "都市計画図", "敷地平面図", "機器構成図", _
                      "機器配置図", "機器据付図", "空中線取付図", "空中線系統図", "電源系統図", "配管配線図"}
        Case "光ケーブル経路設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "光ケーブル経路図", "光ケーブル敷設平面図", "埋設断面図", "装柱図", "配管図"}
        Case "反射板上部工設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "反射板一般図", "反射板詳細図", "アンカー材詳細図", "機材数量表"}
        Case "反射板基礎工設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "基礎一般図", "配筋図", "接地設備詳細図", "機材数量表"}
        Case "鉄塔設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "鉄塔一般図", "鉄塔詳細図", "アンカー材詳細図", "電気避雷設備詳細図"}
        Case "ラジオ再放送設備設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "システム系統図", "ケーブル系統図", "空中線取付図", _
                      "誘導線取付図", "機器配置図", "機器据付図", "配管配線図", "放送標識案内板図"}
        Case "CCTV設備設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "システム構成図", "ケーブル系統図", "カメラ位置図", _
                      "カメラ取付図", "機器配置図", "配管配線図"}
        Case "道路情報システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "システム構成図", "配線系統図", "機器配置図", "配管配線図"}
        ' 道路情報, 河川情報 and 地震情報 load the same six names in the same order, so the drawing list looks
        ' the same for all three.
        Case "河川情報システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "システム構成図", "配線系統図", "機器配置図", "配管配線図"}
        Case "地震情報システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "システム構成図", "配線系統図", "機器配置図", "配管配線図"}
        Case "土砂災害情報システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "敷地平面図", "システム系統図", "配線系統図", "機器配置図", "配管配線図"}
        Case "画像情報システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体システム系統図", "機器配置図", "配線系統図", "機器等構成図", "機器据付図", _
                      "配管配線図"}
        Case "ヘリコプタ画像伝送システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "全体システム系統図", "機器配置図", "機器等構成図", "機器等据付図", "配管配線図"}
        Case "ネットワークシステム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "ネットワーク構成図", "機器配置図", "機器据付図", "機器構成図", _
                      "配管配線図", "敷地平面図"}
        Case "河川管理施設管理システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "システム構成図", "機器配置図", "機器据付図", "機器構成図", _
                      "配管配線図"}
        Case "レーダ雨雪量計システム設計"
          Me.cobDrawCategori.Items.Clear()
          strCombo = {"位置図", "システム系統図", "回線系統図", "空中線系統図", "空中線取付図", "メッシュ構成図", _
                      "タイムチャート図", "機器配置図", "機器据付図", "機器構成図", "配管配線図", "敷地平面図"}
      End Select
      ' Adds the electrical list in the order written, after the Clear in the matching Case.
      Me.cobDrawCategori.Items.AddRange(strCombo)
    End If

  End Sub

  ''' <summary>
  ''' ファイル名称の各部コンボボックス選択時処理
  ''' </summary>
  Private Sub cobLifeCycle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLifeCycle.SelectedIndexChanged
    ' Each file-name part label copies its combo's SelectedItem. That is an Object, assigned to
    ' Text through the Visual Basic late-bound conversion to String.
    lblライフサイクル.Text = cobLifeCycle.SelectedItem
  End Sub
  ''' <summary>
  ''' The serial number label is one of the six parts checked together by the file-name test: life
  ''' cycle, number, drawing type, drawing number, revision and extension. For example, D, 1, PL,
  ''' 001, Z and P21.
  ''' </summary>
  Private Sub cobNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobNum.SelectedIndexChanged
    lbl整理番号.Text = cobNum.SelectedItem
  End Sub
  Private Sub cobDrawNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobDrawNum.SelectedIndexChanged
    lbl図面番号.Text = cobDrawNum.SelectedItem
  End Sub
  Private Sub cobBackNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobBackNum.SelectedIndexChanged
    lbl改定履歴.Text = cobBackNum.SelectedItem
  End Sub
  ''' <summary>
  ''' SelectedItem is compared against each literal as a string. With no Case Else, a file kind not
  ''' listed here leaves the previous extension in lbl拡張子.
  ''' </summary>
  Private Sub cobFileName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobFileName.SelectedIndexChanged
    '拡張子'
    Select Case cobFileName.SelectedItem
      Case "CADファイル名称"
        ' A CAD file name gives the extension P21, and SAF and raster names give SAF and TIF.
        ' These are the three values the extension test reads back in order.
        lbl拡張子.Text = "P21"
      Case "SAFファイル名称"
        lbl拡張子.Text = "SAF"
      Case "ラスタファイル名称"
        lbl拡張子.Text = "TIF"
    End Select
  End Sub

  ''' <summary>
  ''' レイヤ構成コンボボックス選択時処理
  ''' </summary>
  Private Sub cobLayer1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLayer1.SelectedIndexChanged
    ' The three layer labels hold the layer name parts, set one per combo. For example, D, MCH and
    ' HTXT show as the three labels under the mechanical layer list.
    lblLayer1.Text = cobLayer1.SelectedItem
  End Sub
  Private Sub cobLayer2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLayer2.SelectedIndexChanged
    lblLayer2.Text = cobLayer2.SelectedItem
  End Sub
  Private Sub cobLayer3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobLayer3.SelectedIndexChanged
    lblLayer3.Text = cobLayer3.SelectedItem
  End Sub

  ''' <summary>
  ''' 尺度コンボボックス選択時処理: 2つの値の積を表示する。空欄の項目を選ぶと空欄にする。
  ''' </summary>
  Private Sub cob尺度_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cob尺度Cob1.SelectedIndexChanged, cob尺度Cob2.SelectedIndexChanged
    ' When a combo has no item selected, SelectedItem is Nothing, which compares equal to "" here.
    ' So the product stays blank until both combos hold a value. Or evaluates both sides, which
    ' does no harm for these two reads.
    If cob尺度Cob1.SelectedItem = "" Or cob尺度Cob2.SelectedItem = "" Then
      lblAns.Text = ""
    Else
      ' Val reads the leading number of each item, and the Double product is turned into text for
      ' the label. For example, 2.5 × 500 gives 1250, and 0.13 × 1.5 shows as 0.195.
      lblAns.Text = Val(cob尺度Cob1.SelectedItem) * Val(cob尺度Cob2.SelectedItem)
    End If
  End Sub

  ''' <summary>
  ''' 基準色コンボボックス選択時処理: SXF の基準色の RGB を表示し、色見本を塗る。
  ''' </summary>
  Private Sub cobStdColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cobStdColor.SelectedIndexChanged
    '黒, 赤, 緑, 青, 黄, マジェンタ, シアン, 白, 牡丹, 茶, 橙, 薄緑, 明青, 青紫, 明灰, 暗灰 の順
    Dim StdColors As Color() = {Color.FromArgb(0, 0, 0), Color.FromArgb(255, 0, 0), Color.FromArgb(0, 255, 0), Color.FromArgb(0, 0, 255), _
                                Color.FromArgb(255, 255, 0), Color.FromArgb(255, 0, 255), Color.FromArgb(0, 255, 255), Color.FromArgb(255, 255, 255), _
                                Color.FromArgb(192, 0, 128), Color.FromArgb(192, 128, 64), Color.FromArgb(255, 128, 0), Color.FromArgb(128, 192, 128), _
                                Color.FromArgb(0, 128, 255), Color.FromArgb(128, 64, 255), Color.FromArgb(192, 192, 192), Color.FromArgb(128, 128, 128)}
    ' The combo's position picks the color, so the items in cobStdColor must follow the order
    ' listed above. For example, 牡丹 is index 8, which gives (192, 0, 128).
    Dim StdColor As Color = StdColors(cobStdColor.SelectedIndex)

    ' Each channel is a Byte from 0 to 255 and widens to Decimal for NumericUpDown.Value. The
    ' up-down controls must allow that whole range, or setting Value throws
    ' ArgumentOutOfRangeException.
    nudR.Value = StdColor.R
    nudG.Value = StdColor.G
    nudB.Value = StdColor.B
    ' The swatch uses the same Color as the three up-down values, so the panel and the numbers
    ' always agree after a selection.
    Panel1.BackColor = StdColor
  End Sub

#End Region

End Class
