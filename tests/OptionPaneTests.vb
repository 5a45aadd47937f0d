''' <summary>
''' Drives the option pane's tabs through their combos and radio buttons, then reads back the
''' labels, lists and color controls that the selection handlers fill. Each selection is made by
''' setting SelectedItem or SelectedIndex, which raises SelectedIndexChanged at once, so results can
''' be asserted on the next line. Discipline radio buttons are set before categories, because the
''' category and drawing handlers read them when they run.
''' </summary>
Public Class OptionPaneTests

    Private Function ShowMainWindow() As Form
        Dim f As New Form()
        f.Show()
        ' The pane is opened by the same menu click that the main-window test checks, so every
        ' test starts with it expanded.
        f.オプション窓WToolStripMenuItem.PerformClick()
        Return f
    End Function

    ' レイヤ構成

    <Fact>
    Public Sub LayerTabShowsTheChosenLayerName()
        Using f As Form = ShowMainWindow()
            f.TabControl1.SelectedTab = f.TabPage7
            ' rdb機械 is the discipline choice for layer lists. It is separate from rdbCAD機械, which
            ' drives the file-name tab.
            f.rdb機械.Checked = True
            f.cobLayer1.SelectedItem = "D"
            f.cobLayer2.SelectedItem = "MCH"
            f.cobLayer3.SelectedItem = "HTXT"

            Assert.Equal({"D", "MCH", "HTXT"}, {f.lblLayer1.Text, f.lblLayer2.Text, f.lblLayer3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub LayerObjectListFollowsTheDisciplineWithoutDuplicates()
        Using f As Form = ShowMainWindow()
            f.rdb機械.Checked = True
            Assert.Contains("MCH", f.cobLayer2.Items.Cast(Of String)())

            f.rdb土木.Checked = True
            ' Exact equality shows that switching discipline replaces the layer list instead of
            ' adding to it.
            Assert.Equal({"TTL", "BGD", "BMK", "STR"}, f.cobLayer2.Items.Cast(Of String)())
            Assert.Equal(4, f.cobLayer1.Items.Count)
            Assert.Equal(6, f.cobLayer3.Items.Count)
        End Using
    End Sub

    ' CAD・SAF・ラスタファイル名称

    <Fact>
    Public Sub FileNameTabShowsEveryPartOfTheName()
        Using f As Form = ShowMainWindow()
            f.TabControl1.SelectedTab = f.TabPage2
            ' The discipline is chosen before the category, because the category handler reads it
            ' to fill the drawing list.
            f.rdbCAD土木.Checked = True
            f.cobFileName.SelectedItem = "CADファイル名称"
            f.cobLifeCycle.SelectedItem = "D"
            f.cobNum.SelectedItem = "1"
            f.cobCategori.SelectedItem = "道路設計"
            f.cobDrawCategori.SelectedItem = "平面図"
            f.cobDrawNum.SelectedItem = "001"
            f.cobBackNum.SelectedItem = "Z"

            Assert.Equal({"D", "1", "PL", "001", "Z", "P21"},
                         {f.lblライフサイクル.Text, f.lbl整理番号.Text, f.lbl図面種類.Text, f.lbl図面番号.Text, f.lbl改定履歴.Text, f.lbl拡張子.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FileKindGivesItsExtension()
        Using f As Form = ShowMainWindow()
            f.rdbCAD電気.Checked = True
            Dim extensions As New List(Of String)
            For Each kind As String In {"CADファイル名称", "SAFファイル名称", "ラスタファイル名称"}
                f.cobFileName.SelectedItem = kind
                extensions.Add(f.lbl拡張子.Text)
            Next
            Assert.Equal({"P21", "SAF", "TIF"}, extensions)
        End Using
    End Sub

    ''' <summary>
    ''' The helper returns a snapshot of the list after the category handler has rebuilt it.
    ''' </summary>
    Private Function DrawingsOf(ByVal f As Form, ByVal category As String) As List(Of String)
        f.cobCategori.SelectedItem = category
        Return f.cobDrawCategori.Items.Cast(Of String)().ToList()
    End Function

    Private Function CodeOf(ByVal f As Form, ByVal drawing As String) As String
        f.cobDrawCategori.SelectedItem = drawing
        Return f.lbl図面種類.Text
    End Function

    <Fact>
    Public Sub EveryCategoryLoadsItsOwnDrawingsAndEachDrawingItsCode()
        Using f As Form = ShowMainWindow()
            f.rdbCAD電気.Checked = True
            Assert.Contains("敷地平面図", DrawingsOf(f, "土砂災害情報システム設計"))
            Assert.Contains("システム構成図", DrawingsOf(f, "河川情報システム設計"))
            Assert.Contains("機器据付図", DrawingsOf(f, "河川管理施設管理システム設計"))

            f.rdbCAD土木.Checked = True
            Assert.Contains("本体工補強鉄筋図", DrawingsOf(f, "トンネル構造物設計"))
            Assert.Equal("GF", CodeOf(f, "地質・土質縦断図"))
            Assert.Equal("RS", CodeOf(f, "本体工補強鉄筋図"))
            ' This loads the list that contains 細部構造部, so CodeOf can then select that item.
            DrawingsOf(f, "地下構造物設計")
            Assert.Equal("DL", CodeOf(f, "細部構造部"))

            ' ダム施工機械設備 has no drawings of its own: the list empties
            f.rdbCAD機械.Checked = True
            ' A non-empty list is loaded first, so the empty result shows that the list was
            ' cleared, not merely never filled.
            DrawingsOf(f, "水門設備")
            Assert.Empty(DrawingsOf(f, "ダム施工機械設備"))
        End Using
    End Sub

    ' 尺度

    <Fact>
    Public Sub ScaleTabShowsTheProduct()
        Using f As Form = ShowMainWindow()
            f.cob尺度Cob1.SelectedItem = "2.5"
            f.cob尺度Cob2.SelectedItem = "500"
            Assert.Equal("1250", f.lblAns.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScaleProductKeepsDecimalsAndIsEmptyBesideAnEmptyItem()
        Using f As Form = ShowMainWindow()
            f.cob尺度Cob1.SelectedItem = "0.13"
            Assert.Equal("", f.lblAns.Text)
            f.cob尺度Cob2.SelectedItem = "1.5"
            Assert.Equal("0.195", f.lblAns.Text)
            ' The test expects the item at index 8 to blank the product again.
            f.cob尺度Cob1.SelectedIndex = 8
            Assert.Equal("", f.lblAns.Text)
        End Using
    End Sub

    ' 色

    <Fact>
    Public Sub ColourTabShowsTheStandardRgbAndSwatch()
        Using f As Form = ShowMainWindow()
            f.cobStdColor.SelectedItem = "牡丹"
            ' Decimal literals are used because NumericUpDown.Value is Decimal.
            Assert.Equal({192D, 0D, 128D}, {f.nudR.Value, f.nudG.Value, f.nudB.Value})
            Assert.Equal(Color.FromArgb(192, 0, 128).ToArgb(), f.Panel1.BackColor.ToArgb())
        End Using
    End Sub

End Class
