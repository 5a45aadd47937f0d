<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    ''' <summary>
    ''' Every test builds and shows a fresh Form, so nothing carries over between tests. The
    ''' assembly attribute keeps the tests from running in parallel.
    ''' </summary>
    Private Function ShowMainWindow() As Form
        Dim f As New Form()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartsWithTreeExpandedAllWorksEnabledAndOptionPaneClosed()
        Using f As Form = ShowMainWindow()
            Assert.True(f.TreeView1.Nodes(0).IsExpanded)
            Assert.True(f.tsb土木.Enabled)
            Assert.True(f.tsb機械.Enabled)
            Assert.True(f.tsb電気.Enabled)
            Assert.True(f.SplitContainer2.Panel2Collapsed)
            Assert.False(f.オプション窓WToolStripMenuItem.Checked)
        End Using
    End Sub

    ''' <summary>
    ''' The menu item toggles: one click opens the pane and checks the item, and a second click
    ''' restores both.
    ''' </summary>
    <Fact>
    Public Sub OptionPaneMenuOpensThenClosesThePane()
        Using f As Form = ShowMainWindow()
            f.オプション窓WToolStripMenuItem.PerformClick()
            Assert.False(f.SplitContainer2.Panel2Collapsed)
            Assert.True(f.オプション窓WToolStripMenuItem.Checked)

            f.オプション窓WToolStripMenuItem.PerformClick()
            Assert.True(f.SplitContainer2.Panel2Collapsed)
            Assert.False(f.オプション窓WToolStripMenuItem.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub VersionMenuOpensTheAboutBox()
        Using f As Form = ShowMainWindow()
            f.バージョン情報VToolStripMenuItem.PerformClick()
            ' Single fails unless exactly one Form2 is open, so the test disposes the about box
            ' itself once its checks are done.
            Dim about As Form2 = System.Windows.Forms.Application.OpenForms.OfType(Of Form2)().Single()
            Assert.True(about.Visible)
            Assert.Equal("バージョン情報", about.Text)
            Assert.StartsWith("CALSCAD製図基準v2.0", about.lblVersion.Text)
            about.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuClosesTheWindow()
        ' Not wrapped in Using, because the exit command may already have disposed the form. The
        ' assertion accepts either a disposed or a hidden window.
        Dim f As Form = ShowMainWindow()
        f.終了XToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
