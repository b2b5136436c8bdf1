''' <summary>
''' Form1's jobs, driven through its own controls. The launch tests need stubs/bin first in PATH and
''' /WINDOWS pointing at stubs/WINDOWS, as .ci/run sets them; they read what the stand-in records.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, created when this class is instantiated and shown by the
    ''' constructor.
    ''' </summary>
    Private ReadOnly form As New Form1
    ''' <summary>
    ''' GetTempFileName creates the file empty, so a log with no lines means no program was
    ''' launched.
    ''' </summary>
    Private ReadOnly log As String = Path.GetTempFileName()

    Public Sub New()
        ' The variable is set on this process before any click, so programs started by the buttons
        ' inherit it and know where to append their lines.
        Environment.SetEnvironmentVariable("STANDIN_LOG", log)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first because closing a form removes it from OpenForms during the
        ' loop.
        For Each opened As Form In Application.OpenForms.Cast(Of Form).ToList()
            opened.Close()
        Next
        File.Delete(log)
    End Sub

    Private Function MenuItem(ByVal name As String) As ToolStripItem
        ' DropDownItems(name) gives Nothing where a menu lacks the item, so First returns the
        ' match from the first menu that has it and throws if none does.
        Return form.MainMenuStrip.Items.Cast(Of ToolStripMenuItem).Select(Function(menu) menu.DropDownItems(name)).First(Function(item) item IsNot Nothing)
    End Function

    Private Sub ClickButton(ByVal name As String)
        Dim button As Button = CType(form.Controls.Find(name, True)(0), Button)
        ' The button's tab is selected first because PerformClick does nothing for a button that
        ' cannot be selected, and buttons on hidden tabs are not visible; the button must sit
        ' directly on a TabPage of a TabControl.
        CType(button.Parent.Parent, TabControl).SelectedTab = CType(button.Parent, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>Waits until the stand-in has recorded count programs, and returns its lines.</summary>
    Private Function Started(ByVal count As Integer) As String()
        Dim lines As String() = {}
        ' Polls up to 100 times at 50 ms, about five seconds, then returns whatever lines exist so
        ' the assertion fails instead of the test hanging.
        For tries As Integer = 1 To 100
            lines = File.ReadAllLines(log)
            If lines.Length >= count Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return lines
    End Function

    <Fact>
    Public Sub StartShowsTheTitleResourcesDateAndTabsWithTheirButtons()
        Assert.Equal("一発Ver.3+", form.Text)
        Assert.NotNull(form.Icon)
        Assert.NotNull(MenuItem("一発ソフトについてToolStripMenuItem").Image)
        Assert.Equal(Date.Today, CType(form.Controls("DateTimePicker1"), DateTimePicker).Value.Date)
        Dim pages As TabPage() = CType(form.Controls("TabControl1"), TabControl).TabPages.Cast(Of TabPage).ToArray()
        Assert.Equal({"システム系", "システム系2", "システム系3", "遊び系", "ゲーム"}, pages.Select(Function(page) page.Text))
        ' Only Button controls placed directly on each page are counted.
        Assert.Equal({21, 1, 17, 8, 2}, pages.Select(Function(page) page.Controls.OfType(Of Button).Count()))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        MenuItem("終了ToolStripMenuItem").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsOneWindowUntilOKClosesIt()
        Dim about As ToolStripItem = MenuItem("一発ソフトについてToolStripMenuItem")
        about.PerformClick()
        Dim first As Form = Application.OpenForms("一発ソフトについて")
        Assert.NotNull(first)
        about.PerformClick()
        Assert.Same(first, Application.OpenForms("一発ソフトについて"))
        ' Two open forms are the main window and one About window, so the second click reused the
        ' first.
        Assert.Equal(2, Application.OpenForms.Count)
        CType(first.Controls.Find("OKButton", True)(0), Button).PerformClick()
        Assert.True(first.IsDisposed)
        about.PerformClick()
        Dim second As Form = Application.OpenForms("一発ソフトについて")
        Assert.NotNull(second)
        Assert.NotSame(first, second)
    End Sub

    <Fact>
    Public Sub ButtonsStartTheirOwnPrograms()
        ClickButton("メモ帳")
        ' The log grows across clicks, so Started(n)(n - 1) is the line of the newest launch.
        Assert.EndsWith("/notepad.exe", Started(1)(0))
        ClickButton("Button22")
        Assert.EndsWith("/compmgmt.msc", Started(2)(1))
        ClickButton("ネットワーク診断ツール")
        Assert.Equal("/WINDOWS/network diagnostic/xpnetdiag.exe", Started(3)(2))
        ClickButton("IME")
        Assert.EndsWith("/cplexe.exe", Started(4)(3))
    End Sub

    <Fact>
    Public Sub RegistryStartsRegeditOnlyAfterTheWarningIsOK()
        Dim warned As Boolean = False
        Dim startedBeforeOK As String() = Nothing
        ' The warning is modal and blocks ClickButton, so this timer, ticking in the dialog's
        ' message loop, inspects and answers it.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(opened) opened IsNot form)
                If box Is Nothing Then Return
                ' Stopped so the handler acts only once.
                timer.Stop()
                warned = box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Any(Function(field) "変更にはご注意ください".Equals(field.GetValue(box)))
                ' Read before confirming, to prove nothing started while the warning was up.
                startedBeforeOK = File.ReadAllLines(log)
                box.DialogResult = DialogResult.OK
            End Sub
        timer.Start()
        ClickButton("レジストリ")
        Assert.True(warned)
        Assert.Empty(startedBeforeOK)
        Assert.EndsWith("/regedit.exe", Assert.Single(Started(1)))
    End Sub

    <Fact>
    Public Sub MissingProgramThrowsOutOfTheHandler()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' With no search path, starting the program fails and the Win32Exception escapes through
        ' PerformClick.
        Environment.SetEnvironmentVariable("PATH", "/nonexistent")
        Try
            Assert.Throws(Of ComponentModel.Win32Exception)(Sub() ClickButton("メモ帳"))
        Finally
            ' Restored so later tests still find the programs.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
    End Sub

End Class
