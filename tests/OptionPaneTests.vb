Public Class OptionPaneTests

    Private Function ShowMainWindow() As Form
        Dim f As New Form()
        f.Show()
        f.オプション窓WToolStripMenuItem.PerformClick()
        Return f
    End Function

    ' レイヤ構成

    <Fact>
    Public Sub LayerTabShowsTheChosenLayerName()
        Using f As Form = ShowMainWindow()
            f.TabControl1.SelectedTab = f.TabPage7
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
            Assert.Equal({"TTL", "BGD", "BMK", "STR"}, f.cobLayer2.Items.Cast(Of String)())
            Assert.Equal(4, f.cobLayer1.Items.Count)
            Assert.Equal(6, f.cobLayer3.Items.Count)
        End Using
    End Sub

End Class
