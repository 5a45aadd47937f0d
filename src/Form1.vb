' Drives a reference viewer. Choosing a node in TreeView1 maps the node's text to an HTML file
' name, appends it to a folder path typed into the settings menu, and loads the result into
' WebBrowser1. The same choice enables or disables the toolbar buttons tsb土木, tsb機械 and tsb電気. Two
' tabs build naming helpers from combo boxes. The rdbCAD radio buttons refill the file-name,
' category and code lists, and the rdb work-type buttons or a click on the レイヤ構成 tab refill the
' three layer lists. strFilePath and strFileName are form-level state shared between events, so
' each page URL is built from whatever path was last entered.
Imports System.Drawing.Printing

Partial Public Class Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are declared WithEvents so that the Handles clauses below can bind the
    ''' CheckedChanged events of the rdbCAD radio buttons.
    ''' </summary>
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents rdbCAD電気 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCAD機械 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCAD土木 As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblAns As System.Windows.Forms.Label
    Friend WithEvents cob尺度Cob2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cob尺度Cob1 As System.Windows.Forms.ComboBox

    Dim SelectedNode As TreeNode
    ''' <summary>
    ''' Holds the relative file name chosen by SetFileName, starting with a backslash. It keeps its
    ''' last value when a node's text matches no case.
    ''' </summary>
    Dim strFileName As String
    ''' <summary>
    ''' Holds the base folder typed into the 環境設定 menu's input box. It is not checked here and is
    ''' prefixed as-is to strFileName.
    ''' </summary>
    Dim strFilePath As String

    ''' <summary>
    ''' Expands the whole tree so every node is selectable, and starts with all three work-type
    ''' buttons enabled.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TreeView1.ExpandAll()

        工種土木EnabledTrue()
        工種機械EnabledTrue()
        工種電気EnabledTrue()

        ' Starts with the option pane hidden; the option-window menu item toggles it.
        SplitContainer2.Panel2Collapsed = True

    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub オプション窓WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オプション窓WToolStripMenuItem.Click
            ' Checked False means the pane is hidden. Showing the pane sets Checked, and hiding it
            ' clears Checked, so the item mirrors Panel2.
            Select Case オプション窓WToolStripMenuItem.Checked

                Case False
                Me.SplitContainer2.Panel2Collapsed = False
                オプション窓WToolStripMenuItem.Checked = True

                Case True
                Me.SplitContainer2.Panel2Collapsed = True
                オプション窓WToolStripMenuItem.Checked = False

            End Select
    End Sub

    Private Sub 環境設定OToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 環境設定OToolStripMenuItem1.Click
        ' Whatever the input box returns replaces the base path. The path is only used at the next
        ' tree selection, so the current page does not reload until a node is chosen.
        strFilePath = InputBox("参照ファイルフルパスを入力して下さい。", "参照ファイルフルパス", "C:\Documents and Settings\Administrator\My Documents\CALS_CAD製図基準v2.0\参照ファイル")
    End Sub

    Private Sub バージョン情報VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報VToolStripMenuItem.Click
        ' Form2 is used through its Visual Basic default instance, so no form object is created or
        ' kept here.
        Form2.Show()
    End Sub

    Private Sub TreeView1_AfterSelect1(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        SetFileName()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        TabChange()
    End Sub

    ''' <summary>
    ''' Maps the selected node's text to a file name and to the enabled state of the work-type
    ''' buttons, then loads the page. With base path P, selecting レイヤ構成 gives P\13_レイヤ構成CME.htm.
    ''' Selecting SAFファイル名称 gives P\8SAFファイル名称CE.htm and disables only tsb機械.
    ''' </summary>
    Private Sub SetFileName()
        '選択されたノードの親ノードに応じ、「大分類名称」をセットする。
        Dim strNodeName As String

        ' Matching uses the node's visible Text rather than its position, so renaming a node
        ' breaks its mapping. A node matching no case leaves both strFileName and the button
        ' states unchanged.
        strNodeName = TreeView1.SelectedNode.Text

        Select Case strNodeName
        Case "CAD製図基準"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "0CAD製図基準" & "CME" & ".htm"

        Case "図面大きさ"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "1図面大きさ" & "CME" & ".htm"

        Case "図面の正位"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "2図面の正位" & "CME" & ".htm"

        Case "輪郭と余白"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "3輪郭と余白" & "CME" & ".htm"

        Case "表題欄"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "4表題欄" & "CME" & ".htm"

        Case "尺度"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "5尺度" & "CME" & ".htm"

        Case "CADデータフォーマット"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "6CADデータフォーマット" & "CME" & ".htm"

        Case "CADファイル名称"
            全工種EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "7CADファイル名称" & "CME" & ".htm"

        ' The SAF and raster pages use the CE suffix and disable tsb機械. This matches
        ' CadFileNameTabInitialProccess, which offers only CADファイル名称 for the 機械 option.
        Case "SAFファイル名称"
            工種土木EnabledTrue()
            工種機械EnabledFalse()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "8SAFファイル名称" & "CE" & ".htm"

        Case "ラスタファイル名称"
            工種土木EnabledTrue()
            工種機械EnabledFalse()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "9ラスタファイル名称" & "CE" & ".htm"

        ' From here on the three buttons are enabled one by one, which has the same effect as
        ' 全工種EnabledTrue.
        Case "レイヤ名称"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "10_レイヤ名称" & "CME" & ".htm"

        Case "レイヤ分類"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "12_レイヤ分類" & "CME" & ".htm"

        Case "レイヤ構成"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "13_レイヤ構成" & "CME" & ".htm"

        Case "色"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "14色" & "CME" & ".htm"

        ' This is the only page name built with the CME2 suffix.
        Case "線"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "15_線" & "CME2" & ".htm"

        Case "文字"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "16文字" & "CME" & ".htm"

        Case "フォルダ構成"
            工種土木EnabledTrue()
            工種機械EnabledTrue()
            工種電気EnabledTrue()
            'ファイル名称を定義する'
            strFileName = "\" & "17_フォルダ構成" & "CME" & ".htm"
        End Select

        'パス CALSCAD製図基準v2.0 に選択された項目に該当するファイルがあれば、ブラウザに表示する'
        Dim uriPage As Uri = Nothing
        ' TryCreate returns False instead of throwing when the joined string is not an absolute
        ' URI. In that case the browser keeps showing its current page.
        If Uri.TryCreate(strFilePath & strFileName, UriKind.Absolute, uriPage) Then WebBrowser1.Url = uriPage
    End Sub

    Private Sub 全工種EnabledFalse()
        工種土木EnabledFalse()
        工種機械EnabledFalse()
        工種電気EnabledFalse()
    End Sub
    Private Sub 全工種EnabledTrue()
        工種土木EnabledTrue()
        工種機械EnabledTrue()
        工種電気EnabledTrue()
    End Sub

    ''' <summary>
    ''' This and the next two routines set Enabled to False.
    ''' </summary>
    Private Sub 工種土木EnabledFalse()
        Me.tsb土木.Enabled = False
    End Sub
    Private Sub 工種機械EnabledFalse()
        Me.tsb機械.Enabled = False
    End Sub
    Private Sub 工種電気EnabledFalse()
        Me.tsb電気.Enabled = False
    End Sub

    Private Sub 工種土木EnabledTrue()
        Me.tsb土木.Enabled = True
    End Sub
    Private Sub 工種機械EnabledTrue()
        Me.tsb機械.Enabled = True
    End Sub
    Private Sub 工種電気EnabledTrue()
        Me.tsb電気.Enabled = True
    End Sub

    Private Sub EnabledTrue工種土木()

    End Sub

    ''' <summary>
    ''' Reads the selected tab's caption. Only the レイヤ構成 tab triggers a rebuild; other tabs do
    ''' nothing here.
    ''' </summary>
    Private Sub TabChange()
        Dim TabStatus As String

        'Form のコントロール テキストとはTabControl1.SelectedTab.Text'
        TabStatus = Me.TabControl1.SelectedTab.Text
        Select Case TabStatus
            Case "レイヤ構成"
                'レイヤ構成タブ選択時、Tabシーケンスの初期処理'
                CadLayerMemberTabInitialProccess()

        End Select
    End Sub

    ''' <summary>
    ''' Each of the three rdbCAD handlers runs the same rebuild, and a switch between buttons can
    ''' raise CheckedChanged on more than one of them.
    ''' </summary>
    Private Sub rdbCAD土木_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbCAD土木.CheckedChanged
        CadFileNameTabInitialProccess()
    End Sub
    Private Sub rdbCAD機械_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbCAD機械.CheckedChanged
        CadFileNameTabInitialProccess()
    End Sub
    Private Sub rdbCAD電気_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbCAD電気.CheckedChanged
        CadFileNameTabInitialProccess()
    End Sub

    ''' <summary>
    ''' Rebuilds the CAD file-name helper lists for the checked work type. 土木 gets three file-name
    ''' kinds and 11 categories, 機械 gets one kind and 10 categories, and 電気 gets three kinds and 23
    ''' categories. Each run that finds a checked button clears every list before refilling it, so
    ''' repeated runs do not duplicate items.
    ''' </summary>
    Private Sub CadFileNameTabInitialProccess()
        Dim CadFileNames As String() = {""}
        Dim CategoriNames As String() = {""}

        ' The three tests are independent Ifs. The block for the checked button replaces both
        ' arrays, and the file-name and category lists are filled only after all three tests have
        ' run.
        If rdbCAD土木.Checked = True Then
            'Combo リスト初期化'
            Call Me.cobFileName.Items.Clear()
            CadFileNames = {"CADファイル名称", "SAFファイル名称", "ラスタファイル名称"}

            'Combo リスト初期化'
            Call Me.cobCategori.Items.Clear()
            CategoriNames = {"道路設計", "地下構造物設計", "地下駐車場設計", "トンネル構造物設計", "橋梁設計", "河川構造物設計", "海岸構造物設計", "砂防構造物設計", "ダム本体構造設計", "宅地開発設計", "管路設計"}
        End If
        If rdbCAD機械.Checked = True Then
            'Combo リスト初期化'
            Call Me.cobFileName.Items.Clear()
            CadFileNames = {"CADファイル名称"}

            'Combo リスト初期化'
            Call Me.cobCategori.Items.Clear()
            CategoriNames = {"水門設備", "揚排水ポンプ設備", "トンネル換気設備", "トンネル非常用施設", "消融雪設備", "道路排水設備", "共同溝付帯設備", "遠隔操作監視設備", "車両計測設備", "ダム施工機械設備"}
        End If
        If rdbCAD電気.Checked = True Then

            'Combo リスト初期化'
            Call Me.cobFileName.Items.Clear()
            CadFileNames = {"CADファイル名称", "SAFファイル名称", "ラスタファイル名称"}

            'Combo リスト初期化'
            Call Me.cobCategori.Items.Clear()
            CategoriNames = {"受変電施設設計", "トンネル防災施設設計", "照明施設設計", "共同溝電気施設設計", "配電線路設計", "単信無線施設設計", "テレメータ警報施設設計", "多重無線施設設計", "光ケーブル経路設計", "反射板上部工設計", "反射板基礎工設計", "鉄塔設計", "ラジオ再放送設備設計", "CCTV設備設計", "道路情報システム設計", "河川情報システム設計", "地震情報システム設計", "土砂災害情報システム設計", "画像情報システム設計", "ヘリコプタ画像伝送システム設計", "ネットワークシステム設計", "河川管理施設管理システム設計", "レーダ雨雪量計システム設計"}

        End If

        'ComboBoxにアイテムを設定する
        Me.cobFileName.Items.AddRange(CadFileNames)
        Me.cobCategori.Items.AddRange(CategoriNames)

        'ライフサイクル'
        Call Me.cobLifeCycle.Items.Clear()
        ' CadFileNames is reused as a scratch array for the remaining lists, which are the same
        ' for every work type.
        CadFileNames = {"S", "D", "C", "M"}
        'ComboBoxにアイテムを設定する
        Me.cobLifeCycle.Items.AddRange(CadFileNames)

        '段目'
        Call Me.cobNum.Items.Clear()
        ' Holds 35 codes: the digits 1 to 9, then the letters A to Z.
        CadFileNames = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}
        'ComboBoxにアイテムを設定する
        Me.cobNum.Items.AddRange(CadFileNames)

        '作成図面番号'
        Call Me.cobDrawNum.Items.Clear()
        ' Holds eleven entries: 001 through 010, plus 999.
        CadFileNames = {"001", "002", "003", "004", "005", "006", "007", "008", "009", "010", "999"}
        'ComboBoxにアイテムを設定する
        Me.cobDrawNum.Items.AddRange(CadFileNames)

        '作成図面_背景写真_番号'
        Call Me.cobBackNum.Items.Clear()
        ' Uses the same 35 codes as cobNum.
        CadFileNames = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}
        'ComboBoxにアイテムを設定する
        Me.cobBackNum.Items.AddRange(CadFileNames)

    End Sub

    ''' <summary>
    ''' One handler serves all three layer work-type radio buttons.
    ''' </summary>
    Private Sub rdb工種_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb土木.CheckedChanged, rdb機械.CheckedChanged, rdb電気.CheckedChanged
        CadLayerMemberTabInitialProccess()
    End Sub

    ''' <summary>
    ''' Rebuilds the three layer-name combo lists. It is called both from TabChange and whenever a
    ''' layer work-type button changes, so the lists always reflect the current work type.
    ''' </summary>
    Private Sub CadLayerMemberTabInitialProccess()
        '責任主体'
        Call Me.cobLayer1.Items.Clear()
        ' Uses the same four codes as cobLifeCycle.
        Me.cobLayer1.Items.AddRange({"S", "D", "C", "M"})

        '図面オブジェクト'
        Call Me.cobLayer2.Items.Clear()
        ' MCH is offered only for 機械. If none of the three buttons is checked, cobLayer2 stays
        ' empty after the Clear above.
        If rdb土木.Checked = True Or rdb電気.Checked = True Then
            Me.cobLayer2.Items.AddRange({"TTL", "BGD", "BMK", "STR"})
        End If
        If rdb機械.Checked = True Then
            Me.cobLayer2.Items.AddRange({"TTL", "BGD", "BMK", "STR", "MCH"})
        End If

        '作図要素'
        Call Me.cobLayer3.Items.Clear()
        ' This list does not depend on the work type.
        Me.cobLayer3.Items.AddRange({"FRAM", "LINE", "TXT", "HTXT", "DIM", "HCH"})

    End Sub

End Class
