Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTitleTabsAndFileMenu()
        Using f As New Form1()
            f.Show()
            Application.DoEvents()
            Assert.Equal("Resistors Color Code", f.Text)
            Dim tabs = CType(f.Controls.Find("TabControl1", True)(0), TabControl)
            Assert.Equal({"4 Band", "5 Band", "6 Band"}, tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal(0, tabs.SelectedIndex)
            Dim file = f.Menu.MenuItems(0)
            Assert.Equal("File", file.Text)
            Assert.Equal({"About...", "-", "Exit"}, file.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray())
        End Using
    End Sub

End Class
