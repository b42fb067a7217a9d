''' <summary>
''' Builds and shows the main window, then checks that its layout matches fixed counts: top-level
''' controls, toolbar and settings-menu items, status-bar items, children of each split panel,
''' price-history grid columns and tray-menu entries.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub MainWindowJoinsItsParts()
        ' The Using block disposes the form at the end, even when an assertion fails.
        Using f As New 剑儿价格比较软件免费无限制版本.Form1
            ' Mono aborts at exit if xunit starts the first timer then
            Threading.Tasks.Task.Delay(1).Wait()
            f.Show()
            Assert.Equal(3, f.Controls.Count)
            Assert.Equal(7, f.ToolStrip1.Items.Count)
            Assert.Equal(8, f.ToolStripButton3软件设置.DropDownItems.Count)
            Assert.Equal(4, f.StatusStrip1.Items.Count)
            Assert.Equal(1, f.SplitContainer1.Panel1.Controls.Count)
            Assert.Equal(5, f.SplitContainer1.Panel2.Controls.Count)
            Assert.Equal(2, f.DataGridView1历史价格表.Columns.Count)
            Assert.Equal(1, f.NotifyIcon1.ContextMenuStrip.Items.Count)
        End Using
    End Sub
End Class
