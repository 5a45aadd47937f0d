' Turns the drawing-category text picked in cobDrawCategori into a two-letter drawing-type code
' and shows it in lbl図面種類. The selection-change handler checks three radio buttons, rdbCAD土木,
' rdbCAD機械 and rdbCAD電気, and for each one that is checked it runs that button's own Select Case
' table over the combo box's selected item. The same category text can give different codes under
' different buttons, so the label reflects whichever button was checked at the moment the
' selection changed.
Partial Public Class Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads only the current radio state and the selected item, and its one effect is writing
    ''' lbl図面種類.Text. For example, 全体図 gives TP under rdbCAD土木 and GA under rdbCAD機械. Under rdbCAD電気
    ''' it gives EF, because the electrical table has no entry for that text and falls to Case Else.
    ''' </summary>
    Private Sub cobDrawCategori_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cobDrawCategori.SelectedIndexChanged
        ' Starts empty and is shared by all three blocks. In the first two blocks, an unmatched
        ' item leaves it at this starting value, and that value is then written to the label,
        ' replacing any earlier code.
        Dim 製図種類 As String = ""

        ' The three checks are separate If blocks, not ElseIf. Each checked button's block
        ' therefore runs in turn, and the last block to run decides what the label shows.
        If rdbCAD土木.Checked Then '製図種類の判別(土木)

            ' SelectedItem is an Object compared against string literals. Only an exact text match
            ' selects a code, and Select Case stops at the first Case that matches.
            Select Case cobDrawCategori.SelectedItem
                Case "その他施設図付帯設備用"
                    製図種類 = "AE"
                Case "道路線形図"
                    製図種類 = "AR"
                Case "線形図"
                    製図種類 = "AL"
                Case "付属物設計図", "付帯工詳細図", "付帯物詳細図", "付帯構造物図"
                    製図種類 = "AS"
                Case "上部工構造図支承"
                    製図種類 = "BR"
                Case "上部工構造図横げた"
                    製図種類 = "CB"
                Case "掘削横断図"
                    製図種類 = "CE"
                Case "堆砂地横断図"
                    製図種類 = "CR"
                Case "横断図", "標準横断図"
                    製図種類 = "CS"
                Case "上部工構造図製作キャンバー"
                    製図種類 = "CM"
                Case "施工計画図", "基礎工処理計画図"
                    製図種類 = "CP"
                Case "標準横断図", "横断図"
                    製図種類 = "CS"
                Case "堤体下流面図"
                    製図種類 = "DD"
                Case "構造詳細図排水", "用排水工詳細図", "防水工図排水"
                    製図種類 = "DF"
                Case "用排水系統図", "基礎工詳細図", "堤体平面図"
                    製図種類 = "DP"
                Case "上部工構造図排水装置", "堤体横断面図"
                    製図種類 = "DR"
                Case "細部構造部", "細部詳細図"
                    製図種類 = "DL"
                Case "構造物詳細図", "堤体標準断面図"
                    製図種類 = "DS"
                Case "堤体上流面図"
                    製図種類 = "DU"
                Case "水替え工法図"
                    製図種類 = "DW"
                Case "上部工構造図伸縮装置"
                    製図種類 = "EJ"
                Case "土木図", "土工図"
                    製図種類 = "EW"
                Case "上部工構造図床組"
                    製図種類 = "FB"
                Case "下部工構造一般図橋台"
                    製図種類 = "GA"
                Case "地質・土質縦断図", "下部工構造一般図基礎", "基礎工一般図"
                    製図種類 = "GF"
                Case "地質平面図", "下部工構造一般図橋脚"
                    製図種類 = "GP"
                Case "特殊部構造図", "構造一般図", "セグメント構造一般図", "上部工構造一般図", "本体工一般図"
                    製図種類 = "GS"
                Case "立坑仮設構造物一般図"
                    製図種類 = "GT"
                Case "全体一般図", "一般図"
                    製図種類 = "GV"
                Case "上部工構造図高欄防護柵"
                    製図種類 = "HR"
                Case "交差点位置図"
                    製図種類 = "IP"
                Case "上部工構造図検査路"
                    製図種類 = "IW"
                Case "構造詳細図継手", "防水工図継手"
                    製図種類 = "JN"
                Case "割付図"
                    製図種類 = "LA"
                Case "位置図", "現況地形図", "土地利用計画図"
                    製図種類 = "LC"
                Case "セグメント配置図"
                    製図種類 = "LR"
                Case "小構造物図", "打設順序図"
                    製図種類 = "LS"
                Case "上部工構造図横構"
                    製図種類 = "LT"
                Case "土積図"
                    製図種類 = "MC"
                Case "上部工構造図主構"
                    製図種類 = "MM"
                Case "上部工構造図主げた"
                    製図種類 = "MG"
                Case "上部工構造図遮音壁"
                    製図種類 = "NB"
                Case "縦断図", "一般縦断図"
                    製図種類 = "PF"
                Case "平面図", "一般平面図", "全体平面図", "造成計画平面図", "擁壁平面図", "排水平面図"
                    製図種類 = "PL"
                Case "埋設物件平面図"
                    製図種類 = "PR"
                Case "管路部構造図"
                    製図種類 = "PS"
                Case "舗装工詳細図"
                    製図種類 = "PV"
                Case "下部工構造図橋台"
                    製図種類 = "RA"
                Case "配筋図", "特殊部配筋図", "支保工詳細図"
                    製図種類 = "RB"
                Case "下部工構造図基礎"
                    製図種類 = "RF"
                Case "坑門工構造詳細図", "下部工構造図橋脚"
                    製図種類 = "RP"
                Case "二次覆工配筋図"
                    製図種類 = "RL"
                Case "本体工補強鉄筋図", "セグメント配筋図"
                    製図種類 = "RS"
                Case "上部工構造図床版", "系統図"
                    製図種類 = "SL"
                ' 標準横断図 never reaches SS here, because an earlier Case already matches it and
                ' assigns CS. Only 標準断面図 and トンネル標準断面図 give SS.
                Case "標準横断図", "標準断面図", "トンネル標準断面図"
                    製図種類 = "SS"
                Case "上部工構造図応力図"
                    製図種類 = "ST"
                Case "上部工構造図対傾構"
                    製図種類 = "SW"
                Case "仮設横断図"
                    製図種類 = "TC"
                Case "仮設全体縦断図"
                    製図種類 = "TF"
                Case "仮設全体平面図"
                    製図種類 = "TL"
                Case "全体図"
                    製図種類 = "TP"
                Case "仮設構造部", "仮設工詳細図", "仮設構造図", "仮設構造物詳細図", "仮設図"
                    製図種類 = "TS"
                Case "坑門工一般図"
                    製図種類 = "VP"
                Case "構造図", "本体工詳細図", "排水構造図", "擁壁構造図"
                    製図種類 = "VS"
                Case "構造詳細図防水工", "防水工図防水工", "上部工構造図施工要領"
                    製図種類 = "WP"
            End Select

            ' The label is assigned even when no Case matched, so it does not keep a code from a
            ' previous selection under this button.
            lbl図面種類.Text = 製図種類

        End If


        ' Uses its own table, which is independent of the civil one. A shared text may map the
        ' same way, as 位置図 gives LC in both tables, or differently, as 下部工構造一般図基礎 gives GF in both
        ' while 全体図 gives GA instead of TP.
        If rdbCAD機械.Checked Then '製図種類の判別(機械)

            Select Case cobDrawCategori.SelectedItem
                Case "単線結線図"
                    製図種類 = "CD"
                Case "配線図"
                    製図種類 = "CR"
                Case "据付断面図"
                    製図種類 = "CS"
                Case "電気関連図"
                    製図種類 = "ED"
                Case "設備系統図"
                    製図種類 = "FL"
                Case "配管系統図"
                    製図種類 = "FS"
                Case "全体図"
                    製図種類 = "GA"
                Case "下部工構造一般図基礎", "基礎工一般図", "基礎図"
                    製図種類 = "GF"
                Case "一般図"
                    製図種類 = "GV"
                Case "割付図"
                    製図種類 = "LA"
                Case "位置図", "土地利用計画図"
                    製図種類 = "LC"
                Case "機械詳細図"
                    製図種類 = "MD"
                Case "配管図"
                    製図種類 = "PA"
                Case "平面図", "排水平面図", "据付平面図"
                    製図種類 = "PL"
                Case "舗装詳細図"
                    製図種類 = "PV"
                Case "配筋図", "特殊部配筋図"
                    製図種類 = "RB"
                Case "関係寸法図"
                    製図種類 = "RD"
                Case "下部工構造図基礎"
                    製図種類 = "RF"
                Case "下部工構造図橋脚"
                    製図種類 = "RP"
                Case "二次覆工配筋図"
                    製図種類 = "RL"
                Case "本体工補強鉄筋図", "セグメント配筋図"
                    製図種類 = "RS"
                Case "構造詳細図"
                    製図種類 = "SD"
                Case "水密詳細図"
                    製図種類 = "SE"
            End Select

            lbl図面種類.Text = 製図種類

        End If


        ' Unlike the other two blocks, this table ends with Case Else. Under this button the label
        ' therefore always receives a two-letter code rather than the empty starting value.
        If rdbCAD電気.Checked Then '製図種類の判別(電気)

            Select Case cobDrawCategori.SelectedItem
                Case "位置図", "カメラ位置図"
                    製図種類 = "EA"
                ' Some texts appear more than once across these Case lists. A repeat changes
                ' nothing, because the first occurrence already matches.
                Case "システム系統図", "配線系統図", "全体系統図", "回線系統図", "機器構成図", "空中線系統図", "都市計画図", "電源系統図", "ケーブル系統図", "システム構成図", "全体システム系統図", "機器等構成図", "ネットワーク構成図", "機器構成図", "メッシュ構成図", "タイムチャート図"
                    製図種類 = "EB"
                Case "盤外形および盤内結線図", "機材数量表", "機材数量表", "放送標識案内板図"
                    製図種類 = "EC"
                Case "敷地平面図", "単線結線図", "機器間配線図", "機器等据付図", "配管配線図", "トンネル平面図", "トンネル坑口平面図", "機器等配置平面図", "機器据付図", "照明灯配置配線図", "機器等配置図", "配電線平面図", "配電線経路図", "見通し図", "機器配置図", "空中線取付図", "光ケーブル経路図", "光ケーブル敷設平面図", "配管図", "誘導線取付図", "カメラ取付図"
                    製図種類 = "ED"
                Case "据付基礎図", "装柱図", "据付基礎図", "照明柱据付図", "引込柱姿図", "建柱図", "埋設断面図", "反射板詳細図", "アンカー材詳細図", "基礎一般図", "反射板一般図", "配筋図", "接地設備詳細図", "鉄塔詳細図", "電気避雷設備詳細図"
                    製図種類 = "EE"
                ' Catches every text not listed above, including texts that exist only in the
                ' civil or mechanical tables. For example, 平面図 becomes EF here, while it is PL
                ' under either of the other buttons.
                Case Else
                    製図種類 = "EF"
            End Select

            ' Runs after the Select Case, so when this block executes it overwrites any code
            ' written by an earlier block in the same call.
            lbl図面種類.Text = 製図種類

        End If

    End Sub

End Class
