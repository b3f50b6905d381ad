Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a shown Form1 through its own controls, as a user would, and checks the texts and colours
''' it shows. The assembly attribute above makes the tests run one at a time, so the forms of
''' different tests and the culture change in the last test do not meet.
''' </summary>
Public Class Form1Tests

    Private Shared Function Find(Of T As Control)(f As Form, name As String) As T
        ' Searches nested containers too, such as tab pages, and takes the first match; an unknown
        ' name makes the index 0 throw, and a control of another type makes the cast throw.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ' Shows a new Form1 on the given tab, as the program does at start and on a tab click.
    Private Shared Function Shown(Optional tab As Integer = 0) As Form1
        Dim f As New Form1()
        f.Show()
        Find(Of TabControl)(f, "TabControl1").SelectedIndex = tab
        ' Lets pending window messages be handled, so the form's reaction to the shown form and
        ' the tab change is in place before anything is asserted.
        Application.DoEvents()
        Return f
    End Function

    ' Chooses a colour in each of the lists prefix & 1, prefix & 2, ..., as a click does.
    Private Shared Sub Choose(f As Form, prefix As String, ParamArray colours() As String)
        For i = 0 To colours.Length - 1
            ' List names count from 1 while the array counts from 0, so colours(0) goes to prefix
            ' & "1". Passing fewer colours than there are lists leaves the later lists as they
            ' were.
            Find(Of ListBox)(f, prefix & (i + 1)).SelectedItem = colours(i)
        Next
    End Sub

    Private Shared Function Texts(f As Form, ParamArray names() As String) As String()
        ' Returns the texts in the same order as the names given.
        Return names.Select(Function(n) Find(Of TextBox)(f, n).Text).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTitleTabsAndFileMenu()
        ' Built without Shown, so the selected tab is whatever the form sets itself, which is then
        ' checked to be 0.
        Using f As New Form1()
            f.Show()
            Application.DoEvents()
            Assert.Equal("Resistors Color Code", f.Text)
            Dim tabs = Find(Of TabControl)(f, "TabControl1")
            Assert.Equal({"4 Band", "5 Band", "6 Band"}, tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal(0, tabs.SelectedIndex)
            ' The first item of the form's main menu.
            Dim file = f.Menu.MenuItems(0)
            Assert.Equal("File", file.Text)
            Assert.Equal({"About...", "-", "Exit"}, file.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FourBandShowsValueToleranceLimitsAndBandColours()
        Using f = Shown()
            ' Before any choice the form shows 10 with 1%, so the limits are 10 × 1.01 and 10 ×
            ' 0.99.
            Assert.Equal({"10", "1", "10.1", "9.9"}, Texts(f, "TextBox2", "TextBox3", "TextBox4", "TextBox5"))
            ' Yellow 4, Violet 7, Red ×100 gives 4700, shown as 4.7K; Gold 5% gives 4935 and 4465.
            Choose(f, "lst4b", "Yellow", "Violet", "Red", "Gold")
            Assert.Equal({"4.7K", "5", "4.935K", "4.465K"}, Texts(f, "TextBox2", "TextBox3", "TextBox4", "TextBox5"))
            ' The Violet band is painted DarkViolet, not Violet.
            Assert.Equal({Color.Yellow, Color.DarkViolet, Color.Red, Color.Gold},
                         {1, 2, 3, 4}.Select(Function(i) Find(Of PictureBox)(f, "lbl4b" & i).BackColor).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FiveBandShowsValueToleranceAndLimits()
        Using f = Shown(1)
            Assert.Equal({"100", "1", "101", "99"}, Texts(f, "TextBox22", "TextBox33", "TextBox44", "TextBox55"))
            ' Red 2, Red 2, Black 0, Brown ×10 gives 2200; Brown 1% gives limits 2222 and 2178.
            Choose(f, "lst5b", "Red", "Red", "Black", "Brown", "Brown")
            Assert.Equal({"2.2K", "1", "2.222K", "2.178K"}, Texts(f, "TextBox22", "TextBox33", "TextBox44", "TextBox55"))
            Assert.Equal(Color.Black, Find(Of PictureBox)(f, "lbl5b3").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub SixBandShowsValueToleranceLimitsAndTemperatureCoefficient()
        Using f = Shown(2)
            Assert.Equal({"100", "1", "101", "99", "100"}, Texts(f, "TextBox222", "TextBox333", "TextBox444", "TextBox555", "TextBox13"))
            ' The sixth list sets the coefficient in TextBox13; Red shows 50, where the starting
            ' value is 100.
            Choose(f, "lst6b", "Red", "Red", "Black", "Brown", "Brown", "Red")
            Assert.Equal({"2.2K", "1", "2.222K", "2.178K", "50"}, Texts(f, "TextBox222", "TextBox333", "TextBox444", "TextBox555", "TextBox13"))
            Assert.Equal(Color.Red, Find(Of PictureBox)(f, "lbl6b6").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheMessageBox()
        Using f = Shown()
            Dim message As String = Nothing
            Using t As New Timer With {.Interval = 100}
                ' The message box is modal: the timer ticks in its loop, reads it and closes it.
                AddHandler t.Tick, Sub()
                                       ' Takes any open form other than f as the box, and returns
                                       ' until one appears, so the timer keeps ticking.
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o IsNot f)
                                       If box Is Nothing Then Return
                                       ' Stopped before reading and closing, so no later tick can
                                       ' act on the box again.
                                       t.Stop()
                                       ' Reads the box's private instance field msgbox_text by
                                       ' reflection; if the field is absent, GetField returns
                                       ' Nothing and the call throws.
                                       message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   End Sub
                t.Start()
                ' The click does not return while the box is open, which is why the timer is
                ' started first.
                f.Menu.MenuItems(0).MenuItems(0).PerformClick()
            End Using
            Assert.Contains("It works for (4 Band, 5 Band & 6 Band resistors).", message)
        End Using
    End Sub

    <Fact>
    Public Sub EachTabShortensWithKAndMFromOneThousandAndOneMillion()
        Using f = Shown()
            ' 10 × 100000 = 1000000 gives 1M, and 1010000 gives 1.01M. 990000 is below a million,
            ' so it is shown as 990K.
            Choose(f, "lst4b", "Brown", "Black", "Green", "Brown")
            Assert.Equal({"1M", "1.01M", "990K"}, Texts(f, "TextBox2", "TextBox4", "TextBox5"))
            ' A Red multiplier gives 1000, shown as 1K. The lower limit, 990, is below a thousand
            ' and keeps no suffix.
            Choose(f, "lst4b", "Brown", "Black", "Red", "Brown")
            Assert.Equal({"1K", "1.01K", "990"}, Texts(f, "TextBox2", "TextBox4", "TextBox5"))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
            ' Five bands: 100 × 1000 gives 100K. The Blue multiplier on the next line gives 100 ×
            ' 1000000, shown as 100M.
            Choose(f, "lst5b", "Brown", "Black", "Black", "Orange", "Brown")
            Assert.Equal({"100K", "101K", "99K"}, Texts(f, "TextBox22", "TextBox44", "TextBox55"))
            Choose(f, "lst5b", "Brown", "Black", "Black", "Blue", "Brown")
            Assert.Equal({"100M", "101M", "99M"}, Texts(f, "TextBox22", "TextBox44", "TextBox55"))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 2
            ' Six bands: 100 × 100000 gives 10M. Brown on the next line gives 100 × 10 = 1000,
            ' shown as 1K.
            Choose(f, "lst6b", "Brown", "Black", "Black", "Green", "Brown")
            Assert.Equal({"10M", "10.1M", "9.9M"}, Texts(f, "TextBox222", "TextBox444", "TextBox555"))
            Choose(f, "lst6b", "Brown", "Black", "Black", "Brown", "Brown")
            Assert.Equal({"1K", "1.01K", "990"}, Texts(f, "TextBox222", "TextBox444", "TextBox555"))
        End Using
    End Sub

    <Fact>
    Public Sub GoldAndSilverMultipliersGiveFractions()
        Using f = Shown()
            ' Gold multiplies by 0.1, so 47 becomes 4.7; Silver multiplies by 0.01, so 47 becomes
            ' 0.47. The tolerance list is left unchanged.
            Choose(f, "lst4b", "Yellow", "Violet", "Gold")
            Assert.Equal("4.7", Texts(f, "TextBox2")(0))
            Choose(f, "lst4b", "Yellow", "Violet", "Silver")
            Assert.Equal("0.47", Texts(f, "TextBox2")(0))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
            ' 470 × 0.1 = 47 on five bands; on six bands, 470 × 0.01 = 4.7.
            Choose(f, "lst5b", "Yellow", "Violet", "Black", "Gold")
            Assert.Equal("47", Texts(f, "TextBox22")(0))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 2
            Choose(f, "lst6b", "Yellow", "Violet", "Black", "Silver")
            Assert.Equal("4.7", Texts(f, "TextBox222")(0))
        End Using
    End Sub

    <Fact>
    Public Sub GoldAndSilverTolerancesAreFiveAndTenPercent()
        Using f = Shown()
            ' 10 with Gold 5% gives 10.5 and 9.5; with Silver 10% it gives 11 and 9.
            Choose(f, "lst4b", "Brown", "Black", "Black", "Gold")
            Assert.Equal({"5", "10.5", "9.5"}, Texts(f, "TextBox3", "TextBox4", "TextBox5"))
            Choose(f, "lst4b", "Brown", "Black", "Black", "Silver")
            Assert.Equal({"10", "11", "9"}, Texts(f, "TextBox3", "TextBox4", "TextBox5"))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
            ' 100 with 5% gives 105 and 95; on six bands, 100 with 10% gives 110 and 90.
            Choose(f, "lst5b", "Brown", "Black", "Black", "Black", "Gold")
            Assert.Equal({"5", "105", "95"}, Texts(f, "TextBox33", "TextBox44", "TextBox55"))
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 2
            Choose(f, "lst6b", "Brown", "Black", "Black", "Black", "Silver")
            Assert.Equal({"10", "110", "90"}, Texts(f, "TextBox333", "TextBox444", "TextBox555"))
        End Using
    End Sub

    <Fact>
    Public Sub FractionsAreReadInTheCulturesNumberFormat()
        ' Saved here and restored in Finally, so later tests see the culture they started with
        ' even if an assert fails.
        Dim old = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using f = Shown()
                ' de-DE uses a comma as its decimal separator, so the starting limits show as 10,1
                ' and 9,9.
                Assert.Equal({"10", "10,1", "9,9"}, Texts(f, "TextBox2", "TextBox4", "TextBox5"))
                ' 47 × 0.1 = 4,7, and Green gives 0,5%: 4,7 × 1,005 = 4,7235.
                Choose(f, "lst4b", "Yellow", "Violet", "Gold", "Green")
                Assert.Equal({"4,7", "0,5", "4,7235", "4,6765"}, Texts(f, "TextBox2", "TextBox3", "TextBox4", "TextBox5"))
                Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
                ' 100 × 0.1 = 10, and Blue gives 0,25%, so the limits are 10,025 and 9,975.
                Choose(f, "lst5b", "Brown", "Black", "Black", "Gold", "Blue")
                Assert.Equal({"10", "10,025", "9,975"}, Texts(f, "TextBox22", "TextBox44", "TextBox55"))
                Find(Of TabControl)(f, "TabControl1").SelectedIndex = 2
                ' 470 × 0.01 = 4,7, and Grey gives 0,05%: 4,7 × 1,0005 = 4,70235.
                Choose(f, "lst6b", "Yellow", "Violet", "Black", "Silver", "Grey")
                Assert.Equal({"4,7", "4,70235", "4,69765"}, Texts(f, "TextBox222", "TextBox444", "TextBox555"))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = old
        End Try
    End Sub

End Class
