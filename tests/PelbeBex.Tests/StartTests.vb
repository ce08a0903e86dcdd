<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Covers the start-up state, the settings files, image saving and keeping the window on the
''' desktop. The assembly attribute above turns off parallel runs because every test class drives
''' the one form that Program starts.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_AppliesTitleSettingsAndLanguage_AndStartsTheConnection()
        ' Reading Form forces the single start if no earlier test has done so; the values checked
        ' were captured during that start, before any test changed the window.
        Dim f As Form1 = Form
        Assert.Equal("PelbeBex - V1.0", StartTitle)
        ' The gain 2.5 and the Italian Help title Aiuto come from the settings file that Program
        ' writes before starting; the state reads not found because COM12 was deleted first.
        Assert.Equal("2.5", StartGain)
        Assert.Equal("Aiuto", StartMenuHelp)
        Assert.Equal("BCI device not found.", StartState)
    End Sub

    <Fact>
    Public Sub Exit_SavesSettingsBesideTheProgram_AndTheNextStartReadsThemBack()
        Dim iniFile As String = Path.Combine(Application.StartupPath, Settings)
        OnUI(Sub(f)
                 f.TextBoxRawGain.NumericValue = 3.5
                 f.TextBoxDeltaOffset.Text = "12"
                 f.Left = 40
                 Language = "Espanol"
                 ' An empty name saves to the settings file beside the program, including the
                 ' window position and the language. The values are changed afterwards so that the
                 ' load below must bring them back.
                 Save_INI("")
                 f.TextBoxRawGain.NumericValue = 1
                 f.TextBoxDeltaOffset.Text = "0"
                 f.Left = 90
                 Language = "English"
             End Sub)
        Assert.Contains("Language=Espanol", File.ReadAllLines(iniFile).Select(Function(l) l.Replace(" ", "")))
        ' An empty name reads that same file back, which must restore 3.5, 12, left 40 and
        ' Espanol.
        OnUI(Sub(f) Load_INI(""))
        Assert.Equal("3.5", OnUI(Function(f) f.TextBoxRawGain.Text))
        Assert.Equal("12", OnUI(Function(f) f.TextBoxDeltaOffset.Text))
        Assert.Equal(40, OnUI(Function(f) f.Left))
        Assert.Equal("Espanol", Language)
        ' Sets English back for the tests that follow.
        OnUI(Sub(f) Language = "English")
    End Sub

    <Fact>
    Public Sub SaveConfigurationAs_WritesGainsOffsetsAndSlots()
        Dim file As String = Path.Combine(Path.GetTempPath(), "PelbeBex_config_save.txt")
        OnUI(Sub(f)
                 f.TextBoxThetaGain.NumericValue = 0.25
                 f.TextBoxThetaOffset.Text = "7"
                 f.TextBoxThetaSlot.Text = "42"
                 ' The theta slot is set back to 151 afterwards, so only the saved file carries
                 ' 42.
                 Save_INI(file)
                 f.TextBoxThetaSlot.Text = "151"
             End Sub)
        Dim lines As String() = IO.File.ReadAllLines(file)
        Assert.Contains("ThetaGain=0.25", lines.Select(Function(l) l.Replace(" ", "")))
        Assert.Contains("ThetaOffset=7", lines.Select(Function(l) l.Replace(" ", "")))
        Assert.Contains("ThetaOutSlot=42", lines.Select(Function(l) l.Replace(" ", "")))
    End Sub

    <Fact>
    Public Sub LoadConfiguration_SetsGainsOffsetsAndSlots_NotWindowOrLanguage()
        Dim file As String = Path.Combine(Path.GetTempPath(), "PelbeBex_config_load.txt")
        ' The file mixes a header, window and language keys, a comma decimal and an unknown key.
        ' Loading a named file must take only the gain, offset and slot, read 0,5 as 0.5 and pass
        ' over NoSuchName without failing.
        IO.File.WriteAllLines(file, {" Program Params", "=====", "Form1_Left=    300", "Language= Deutsch",
                                     "Beta1Gain= 0,5", "Beta1Offset= 3", "Beta1OutSlot= 77", "NoSuchName= 1"})
        Dim left As Integer = OnUI(Function(f) f.Left)
        OnUI(Sub(f) Load_INI(file))
        Assert.Equal(0.5, OnUI(Function(f) f.TextBoxBeta1Gain.NumericValue))
        Assert.Equal("3", OnUI(Function(f) f.TextBoxBeta1Offset.Text))
        Assert.Equal(77, OnUI(Function(f) f.TextBoxBeta1Slot.NumericValueInteger))
        Assert.Equal(left, OnUI(Function(f) f.Left))
        Assert.NotEqual("Deutsch", Language)
        ' Puts Beta1's slot back to 154.
        OnUI(Sub(f) f.TextBoxBeta1Slot.Text = "154")
    End Sub

    <Fact>
    Public Sub SaveImage_WritesPngOrJpegUnderTheChosenNameWithItsExtension()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "PelbeBex_images")
        Directory.CreateDirectory(folder)
        OnUI(Sub(f)
                 Dim img As Bitmap = GetImage(f)
                 SaveImage(img, folder & "\shot.png", "png", 100)
                 ' The .png name saved with the jpg format ends up as shot.jpg, because the
                 ' extension follows the format.
                 SaveImage(img, folder & "\shot.png", "jpg", 100)
             End Sub)
        Dim png As Byte() = File.ReadAllBytes(Path.Combine(folder, "shot.png"))
        Dim jpg As Byte() = File.ReadAllBytes(Path.Combine(folder, "shot.jpg"))
        ' The PNG signature and the JPEG start marker show that each file holds the format that
        ' was asked for, not just the matching name.
        Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, png.Take(4).ToArray())
        Assert.Equal(New Byte() {&HFF, &HD8}, jpg.Take(2).ToArray())
        Using shot As Image = Image.FromFile(Path.Combine(folder, "shot.png"))
            ' GetImage captures the whole window, so the PNG has the form's size.
            Assert.Equal(OnUI(Function(f) f.Size), shot.Size)
        End Using
    End Sub

    <Fact>
    Public Sub MovedOffTheDesktop_TheWindowIsPulledBack()
        ' Setting Location is enough: the form has pulled itself back before Invoke returns, so
        ' the checks that follow see the corrected place.
        OnUI(Sub(f) f.Location = New Point(20000, 20000))
        Dim desktop As Rectangle = Screen.PrimaryScreen.WorkingArea
        Assert.True(OnUI(Function(f) f.Left) <= desktop.Right - 50)
        Assert.True(OnUI(Function(f) f.Top) <= desktop.Bottom - 100)
        OnUI(Sub(f) f.Location = New Point(-20000, -20000))
        Assert.True(OnUI(Function(f) f.Right) >= desktop.Left + 100)
        ' Moved far up and left, the window is pulled back until at least 100 pixels show past the
        ' left edge, and its top sits exactly 10 above the working area.
        Assert.Equal(desktop.Top - 10, OnUI(Function(f) f.Top))
        OnUI(Sub(f) f.Location = New Point(0, 0))
    End Sub
End Class
