''' <summary>
''' Checks the menus of the shared form. A language choice retranslates menu, label, button and
''' tool-tip texts at once and is written to the settings file beside the program. The Help path
''' resolves to a shipped PDF, and About opens a second form that closes from its OK button. Every
''' step runs on the UI thread through OnUI, and the language test switches back to English so later
''' tests read English texts.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub LanguageMenu_ChangesTheTextsAtOnce_HighlightsTheChoice_AndKeepsIt()
        OnUI(Sub(f) f.Menu_Language_Deutsch.PerformClick())
        Assert.Equal("Datei", OnUI(Function(f) f.Menu_File.Text))
        Assert.Equal("Beenden", OnUI(Function(f) f.Menu_File_Exit.Text))
        Assert.Equal("Rohwert", OnUI(Function(f) f.Label_Raw.Text))
        Assert.Equal("Verbindung starten", OnUI(Function(f) f.Button_StartConnection.Text))
        Assert.Equal("multipliziert die empfangenen Daten", OnUI(Function(f) f.ToolTip1.GetToolTip(f.Label_Gain)))
        Assert.Equal("Italiano", OnUI(Function(f) f.Menu_Language_Italian.Text))
        ' Spaces are stripped because the settings file puts a blank after the equals sign.
        Assert.Contains("Language=Deutsch", File.ReadAllLines(Path.Combine(Application.StartupPath, Settings)).Select(Function(l) l.Replace(" ", "")))
        ' Selected is read while the drop-down is open, where the highlighted item marks the
        ' current language.
        OnUI(Sub(f) f.Menu_Language.ShowDropDown())
        Assert.True(OnUI(Function(f) f.Menu_Language_Deutsch.Selected))
        Assert.False(OnUI(Function(f) f.Menu_Language_English.Selected))
        OnUI(Sub(f) f.Menu_Language.HideDropDown())

        OnUI(Sub(f) f.Menu_Language_English.PerformClick())
        Assert.Equal("File", OnUI(Function(f) f.Menu_File.Text))
        Assert.Equal("Exit", OnUI(Function(f) f.Menu_File_Exit.Text))
        Assert.Equal("Raw", OnUI(Function(f) f.Label_Raw.Text))
    End Sub

    ''' <summary>
    ''' Process.Start cannot open a document or a folder under this Mono, so this checks what the
    ''' Help menu would open: for Francais no _FRA help ships, and the _ENG one stands in the
    ''' program folder under its platform name.
    ''' </summary>
    <Fact>
    Public Sub Help_FindsTheEnglishDocumentInTheProgramFolder()
        Dim folder As String = Application.StartupPath
        Assert.False(FileExists(PlatformAdjustedFileName(folder & "\Docs\PelbeBex_Help_FRA.pdf", "")))
        Dim help As String = PlatformAdjustedFileName(folder & "\Docs\PelbeBex_Help_ENG.pdf", "")
        Assert.True(FileExists(help))
        ' The file must begin with the PDF header, not merely exist.
        Assert.StartsWith("%PDF", File.ReadAllText(help))
        Assert.True(File.Exists(Path.Combine(folder, "PelbeBex.exe")))
    End Sub

    <Fact>
    Public Sub About_ShowsTitleAndVersion_AndClosesWithItsButton()
        ' BeginInvoke returns at once, so this thread can keep polling OpenForms; with Invoke it
        ' would wait until the click's handler returned.
        Form.BeginInvoke(Sub() Form.Menu_About.PerformClick())
        WaitFor(Function() OnUI(Function(f) Application.OpenForms.OfType(Of Form_About).Any(Function(a) a.Visible)))
        Dim about As Form_About = OnUI(Function(f) Application.OpenForms.OfType(Of Form_About).First())
        Assert.Equal("PelbeBex - V1.0", OnUI(Function(f) about.Label_Title.Text))
        OnUI(Sub(f) about.Button_OK.PerformClick())
        WaitFor(Function() Not OnUI(Function(f) about.Visible))
    End Sub
End Class
