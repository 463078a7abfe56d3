Imports WindowsApplication1.Tests.Dialogs

''' <summary>
''' Each test starts Main as the program does, with a temporary folder of its own as AppDir that holds a
''' copy of the shipped bin\base template.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Every test gets its own freshly named folder, so files written by one test never reach
    ''' another.
    ''' </summary>
    Private ReadOnly AppDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Skins As String = Path.Combine(AppDir, "skins")
    Private ReadOnly ProgramDir As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Template As String = Path.Combine(ProgramDir, "bin", "base", "resource", "steamscheme.res")
    ''' <summary>
    ''' Every Main made by Create, and any other form a test opens, is added here so Dispose can
    ''' close it before the folder is deleted.
    ''' </summary>
    Private ReadOnly Started As New List(Of Form)

    ''' <summary>
    ''' Main runs with AppDir as the current directory, so relative paths it builds resolve inside
    ''' the test's copy rather than the build output.
    ''' </summary>
    Public Sub New()
        FileIO.FileSystem.CopyDirectory(Path.Combine(ProgramDir, "bin", "base"), Path.Combine(AppDir, "bin", "base"))
        Directory.CreateDirectory(Skins)
        Directory.SetCurrentDirectory(AppDir)
    End Sub

    ''' <summary>A new Main in AppDir; with writeLocation, bin\Location.sp first names the skins folder.</summary>
    Private Function Create(Optional ByVal writeLocation As Boolean = True) As WindowsApplication1.Main
        ' With Location.sp already naming Skins, the start finds a saved folder and asks nothing,
        ' so tests that pass True need no dialog answers for startup.
        If writeLocation Then File.WriteAllText(Path.Combine(AppDir, "bin", "Location.sp"), Skins)
        Dim f As New WindowsApplication1.Main()
        Started.Add(f)
        Return f
    End Function

    ''' <summary>
    ''' Showing the form is what raises the startup dialogs, so a Dialogs object must already be
    ''' running before Start is called when a dialog is expected.
    ''' </summary>
    Private Function Start(Optional ByVal writeLocation As Boolean = True) As WindowsApplication1.Main
        Dim f = Create(writeLocation)
        f.Show()
        Return f
    End Function

    Private Function Exported(ByVal folder As String) As String
        Return File.ReadAllText(Path.Combine(folder, "Mine", "resource", "steamscheme.res"))
    End Function

    <Fact>
    Public Sub FirstStartKeepsTheChosenFolderForLaterStarts()
        ' With no Location.sp the start asks for a folder; the preset SelectedPath makes the third
        ' OK choose Skins.
        Dim f = Create(False)
        f.FolderBrowserDialog1.SelectedPath = Skins
        Using d As New Dialogs(Press("OK"), Press("OK"), Press("OK"))
            f.Show()
            ' All three answers are used during Show itself, proving the startup dialogs are modal
            ' and come in that order.
            Assert.Equal(0, d.Left)
        End Using
        Assert.Equal(Skins, File.ReadAllText(Path.Combine(AppDir, "bin", "Location.sp")))
        ' This second start writes nothing, so SteamSkinsDir can only come from the file the first
        ' start saved.
        Assert.Equal(Skins, Start(False).SteamSkinsDir)
    End Sub

    <Fact>
    Public Sub FirstStartCancelledUsesBinForThisRunAndSavesNothing()
        ' The first two prompts get OK and the folder browser gets Cancel, which must leave the
        ' program using AppDir\bin for this run.
        Using d As New Dialogs(Press("OK"), Press("OK"), Press("Cancel"))
            Dim f = Start(False)
            Assert.Equal(0, d.Left)
            Assert.Equal(AppDir & "\bin", f.SteamSkinsDir)
        End Using
        Assert.False(File.Exists(Path.Combine(AppDir, "bin", "Location.sp")))
    End Sub

    <Fact>
    Public Sub ChangeColorSetsSwatchAndPreviewsAndCancelKeepsThem()
        Dim f = Start()
        Dim chosen = Color.FromArgb(255, 10, 20, 30)
        ' The first click answers OK with chosen in the dialog; the second preloads Red but
        ' answers Cancel, which must leave chosen in place.
        Using d As New Dialogs(Press("OK"), Press("Cancel"))
            f.ColorDialog1.Color = chosen
            f.BGCC.PerformClick()
            f.ColorDialog1.Color = Color.Red
            f.BGCC.PerformClick()
            Assert.Equal(0, d.Left)
        End Using
        For Each shown In New Control() {f.BGP, f.BG1, f.BG2}
            Assert.Equal(chosen.ToArgb(), shown.BackColor.ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub SaveWritesOneArgbValueALineInTheFixedOrder()
        Dim f = Start()
        f.BGP.BackColor = Color.FromArgb(255, 1, 2, 3)
        f.GP.BackColor = Color.FromArgb(255, 4, 5, 6)
        Dim scheme = Path.Combine(AppDir, "scheme.sp")
        f.SaveFileDialog1.InitialDirectory = AppDir
        ' Type enters the full path in the file name box, so the save lands in AppDir whatever
        ' folder the dialog opens on.
        Using d As New Dialogs(Type(scheme, "Save"))
            f.SaveToolStripMenuItem.PerformClick()
        End Using
        Dim lines = File.ReadAllLines(scheme)
        Assert.Equal(23, lines.Length)
        Assert.Equal(CStr(f.BGP.BackColor.ToArgb()), lines(0))
        Assert.Equal(CStr(f.GP.BackColor.ToArgb()), lines(8))
        Assert.Equal(CStr(f.OfP.BackColor.ToArgb()), lines(22))
    End Sub

    <Fact>
    Public Sub OpenBringsASavedFileBackToTheSameColors()
        Dim saver = Start()
        ' Seven panels spread across the file, from the first value to the last, stand for all the
        ' lines.
        Dim swatches = Function(m As WindowsApplication1.Main) New Control() {m.BGP, m.FP, m.GP, m.MTP, m.I1P, m.ITTP, m.OfP}
        Dim n = 0
        ' n runs 30, 60, ... 210, so the first panel gets (30, 225, 15) and the last (210, 45,
        ' 105); every value differs and stays within 0 to 255.
        For Each swatch In swatches(saver)
            n += 30
            swatch.BackColor = Color.FromArgb(255, n, 255 - n, n \ 2)
        Next
        Dim scheme = Path.Combine(AppDir, "scheme.sp")
        ' A second form checks that Open restores the colours itself rather than reading them back
        ' from the form that saved them.
        Dim f = Start(False)
        saver.SaveFileDialog1.InitialDirectory = AppDir
        f.OpenFileDialog1.InitialDirectory = AppDir
        Using d As New Dialogs(Type(scheme, "Save"), Type(scheme, "Open"))
            saver.SaveToolStripMenuItem.PerformClick()
            f.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Left)
        End Using
        Assert.Equal(swatches(saver).Select(Function(c) c.BackColor.ToArgb()), swatches(f).Select(Function(c) c.BackColor.ToArgb()))
        ' Open also fills the mirror controls from the same value, as a background, a grid colour
        ' and two text colours.
        Assert.Equal(f.BGP.BackColor, f.BG2.BackColor)
        Assert.Equal(f.GP.BackColor, f.GBG.BackColor)
        Assert.Equal(f.MTP.BackColor, f.MT13.ForeColor)
        Assert.Equal(f.ITTP.BackColor, f.ITT1.ForeColor)
    End Sub

    <Fact>
    Public Sub ExportPutsTheSkinInTheSkinsFolderInPlaceOfOneOfTheSameName()
        Dim f = Start()
        f.BGP.BackColor = Color.FromArgb(255, 255, 128, 64)
        Directory.CreateDirectory(Path.Combine(Skins, "Mine"))
        ' A stray file in an existing skin of the same name must be gone afterwards, so the old
        ' folder is replaced rather than merged into.
        File.WriteAllText(Path.Combine(Skins, "Mine", "old.txt"), "")
        Using d As New Dialogs(Type("Mine", "OK"), Press("OK"))
            f.ExportToSteamToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Left)
        End Using
        Dim res = Exported(Skins)
        Assert.StartsWith(File.ReadAllText(Template), res)
        ' The run-time library quotes the whole line that WriteLine writes; the key and the colour stand in it.
        Assert.Matches("(?m)^""ClayBG""+255 128 64 255""\r?$", res)
        Assert.Contains("Name " & f.MFontT.Font.Name & vbNewLine & "tall " & f.MFontT.Font.Size, res)
        ' Matching brace counts show the written resource keeps its blocks closed.
        Assert.Equal(res.Count(Function(c) c = "{"c), res.Count(Function(c) c = "}"c))
        Assert.False(File.Exists(Path.Combine(Skins, "Mine", "old.txt")))
        Assert.False(Directory.Exists(Path.Combine(AppDir, "Mine")))
        Assert.Empty(Application.OpenForms.OfType(Of WindowsApplication1.Export)())
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("Blue/Grey")>
    Public Sub ExportWithAnEmptyOrNotPlainFolderNameIsRefusedAndCreatesNothing(ByVal name As String)
        Dim f = Start()
        Dim seen As New List(Of String)
        ' After the name prompt, two message boxes follow and each text is kept in seen in order.
        Using d As New Dialogs(Type(name, "OK"), Read(seen), Read(seen))
            f.ExportToSteamToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"Please Enter a Name!", "Steam Paint failed to create Skin!"}, seen)
        Assert.Empty(Directory.GetDirectories(Skins))
        ' Only bin and skins may remain in AppDir, so a refused name leaves no working folder
        ' behind.
        Assert.Equal(2, Directory.GetDirectories(AppDir).Length)
        Assert.Empty(Application.OpenForms.OfType(Of WindowsApplication1.Export)())
    End Sub

    <Fact>
    Public Sub ChangeSkinsFolderIsUsedByTheNextExportAndTheNextStart()
        Dim f = Start()
        Dim other = Directory.CreateDirectory(Path.Combine(AppDir, "other")).FullName
        f.FolderBrowserDialog1.SelectedPath = other
        ' The folder browser OK takes the preset other folder; the export that follows must
        ' already write there.
        Using d As New Dialogs(Press("OK"), Type("Mine", "OK"), Press("OK"))
            f.ChangeSkinsFolderToolStripMenuItem.PerformClick()
            f.ExportToSteamToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Left)
        End Using
        Assert.Contains("Fonts", Exported(other))
        Assert.Equal(other, Start(False).SteamSkinsDir)
    End Sub

    <Fact>
    Public Sub ChangeFontReachesTheExportAndCancelKeepsTheOldFont()
        Dim f = Start()
        Dim large = f.LFT.Font
        ' The font controls sit on this tab, so it is brought to the front before their buttons
        ' are clicked.
        f.TabControl1.SelectedTab = f.FontTab
        ' Each later pick in the dialog's list must leave the fonts already chosen whole.
        Using d As New Dialogs(Pick("OK", "DejaVu Serif", "14"), Pick("OK", "DejaVu Sans Mono", "10"), Pick("OK", "DejaVu Sans"),
                               Pick("Cancel", "DejaVu Serif"), Type("Mine", "OK"), Press("OK"))
            ' Serif 14 goes to the main font and Sans Mono 10 to the small font; the second
            ' small-font pick changes only the family, so its size must stay 10.
            f.MFC.PerformClick()
            f.SFC.PerformClick()
            f.SFC.PerformClick()
            ' Cancel on the large-font dialog must keep the font captured before any pick.
            f.LFC.PerformClick()
            f.ExportToSteamToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Left)
        End Using
        ' Measuring text with each label's font checks that every chosen font can still be used
        ' after the later picks.
        For Each label In {f.MFontT, f.SFT, f.LFT}
            TextRenderer.MeasureText(label.Text, label.Font)
        Next
        Assert.Equal("DejaVu Serif", f.MFontT.Text)
        Dim res = Exported(Skins)
        Assert.Contains("Name DejaVu Serif" & vbNewLine & "tall 14" & vbNewLine, res)
        Assert.Contains("Name DejaVu Sans" & vbNewLine & "tall 10" & vbNewLine, res)
        Assert.Contains("Name " & large.Name & vbNewLine & "tall " & large.Size & vbNewLine, res)
    End Sub

    <Fact>
    Public Sub HelpPointsToTheHowToThatShipsWithTheProgram()
        Dim f = Start()
        Dim seen As New List(Of String)
        Using d As New Dialogs(Read(seen))
            f.HelpToolStripMenuItem1.PerformClick()
        End Using
        ' The help message must name How-to.txt in quotes, and that file must ship beside the
        ' program.
        Assert.Contains("""How-to.txt""", seen.Single())
        Assert.True(File.Exists(Path.Combine(ProgramDir, "How-to.txt")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim f = Start()
        f.AboutToolStripMenuItem.PerformClick()
        ' The about box is not modal, so it is taken from the open forms and added to Started for
        ' disposal.
        Dim about = Application.OpenForms.OfType(Of WindowsApplication1.AboutBox1)().Single()
        Started.Add(about)
        Assert.Contains(GetType(WindowsApplication1.Main).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Started
            f.Dispose()
        Next
        ' The current directory moves out of AppDir first, because Windows will not delete a
        ' folder that is some process's current directory.
        Directory.SetCurrentDirectory(ProgramDir)
        Directory.Delete(AppDir, True)
    End Sub
End Class
