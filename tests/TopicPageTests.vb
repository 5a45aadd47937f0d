''' <summary>
''' Checks the main Form's topic tree by setting its private strFilePath field through reflection,
''' selecting tree nodes, and then reading the private strFileName field or the toolbar buttons'
''' Enabled state.
''' </summary>
Public Class TopicPageTests

    ''' <summary>
    ''' Points four directories above the test binary folder, at 参照ファイル.
    ''' </summary>
    Private Shared ReadOnly PageFolder As String =
        Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "参照ファイル"))

    Private Shared Function FieldOf(ByVal name As String) As FieldInfo
        ' GetField returns Nothing for an unknown name, so a renamed field fails the test at the
        ' SetValue or GetValue call.
        Return GetType(Form).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    <Fact>
    Public Sub EveryTopicNamesAPageThatShips()
        Using f As New Form()
            f.Show()
            FieldOf("strFilePath").SetValue(f, PageFolder)
            Dim root As System.Windows.Forms.TreeNode = f.TreeView1.Nodes(0)
            ' Visits the root and its direct children only, so deeper nodes are not checked.
            For Each topic As System.Windows.Forms.TreeNode In {root}.Concat(root.Nodes.Cast(Of System.Windows.Forms.TreeNode)())
                f.TreeView1.SelectedNode = topic
                ' The folder and file name are joined with no separator added, and LocalPath turns
                ' the result into a file path.
                Dim page As String = New Uri(PageFolder & FieldOf("strFileName").GetValue(f)).LocalPath
                Assert.True(File.Exists(page), topic.Text & ": " & page)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SafTopicDisablesMechanicalUntilAnotherTopic()
        Using f As New Form()
            f.Show()
            Dim topics As System.Windows.Forms.TreeNodeCollection = f.TreeView1.Nodes(0).Nodes

            ' 環境設定 not yet set: the buttons still follow the topic
            f.TreeView1.SelectedNode = topics.Cast(Of System.Windows.Forms.TreeNode)().Single(Function(n) n.Text = "SAFファイル名称")
            Assert.Equal({True, False, True}, {f.tsb土木.Enabled, f.tsb機械.Enabled, f.tsb電気.Enabled})

            ' The path is set only after the SAF check, and is in place before the other topic is
            ' selected.
            FieldOf("strFilePath").SetValue(f, PageFolder)

            f.TreeView1.SelectedNode = topics.Cast(Of System.Windows.Forms.TreeNode)().Single(Function(n) n.Text = "色")
            Assert.Equal({True, True, True}, {f.tsb土木.Enabled, f.tsb機械.Enabled, f.tsb電気.Enabled})
        End Using
    End Sub

End Class
