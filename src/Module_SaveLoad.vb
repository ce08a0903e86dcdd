' Saves the main window's position, its language and the per-channel gain, offset and out-slot
' fields of Form1 to a text file of Name=Value lines, and reads them back. Save_INI writes the
' lines through the TabString overloads. Load_INI splits each line with ExtractParamName, converts
' values with Val_Int or Val_Double, and assigns them to the same controls. It then calls
' LimitFormPosition so restored coordinates stay on the desktop. For image export, GetImage
' renders a control into a Bitmap and SaveImage writes it as PNG or JPEG after deleting any file
' already at that path.
Option Explicit On
Option Strict On
Imports System.Drawing.Imaging
Imports System.IO
Module Module_SaveLoad
    '------------------------------------------------------------------------------
    '  Events
    '------------------------------------------------------------------------------
    Friend EventsAreEnabled As Boolean


#Region " Utilities "
    '------------------------------------------------------------------------------
    '  Title and version
    '------------------------------------------------------------------------------
    Friend Function AppTitleAndVersion(Optional ByVal Title As String = "") As String
        ' An empty Title falls back to the assembly name with underscores turned into spaces, so
        ' an assembly named "My_Tool" gives "My Tool".
        If Title = "" Then Title = Replace(My.Application.Info.AssemblyName, "_", " ")
        Dim v() As String = Split(My.Application.Info.Version.ToString, ".")
        AppTitleAndVersion = Title & " - V" & v(0) & "." & v(1)
    End Function
    '------------------------------------------------------------------------------
    '  Simulate FileIO.FileSystem.DirectoryExists
    '------------------------------------------------------------------------------
    Public Function GetExtension(ByVal str As String) As String
        ' If Path.GetExtension throws, the function returns Nothing. The result keeps its leading
        ' dot, so "Scope.PNG" gives ".png".
        On Error Resume Next
        Return LCase(Path.GetExtension(str))
    End Function
    Public Function RemoveExtension(ByVal str As String) As String
        On Error Resume Next
        ' Rebuilds the path as directory, backslash and bare name, then passes it through
        ' Pribevel.PlatformAdjustedFileName, so "C:\x\scope.png" becomes the adjusted form of
        ' "C:\x\scope".
        Return Pribevel.PlatformAdjustedFileName(Path.GetDirectoryName(str) & "\" & Path.GetFileNameWithoutExtension(str), "")
    End Function
    Public Function FolderExists(ByVal FolderName As String) As Boolean
        ' Strings shorter than two characters are rejected before any disk access.
        If FolderName.Length < 2 Then Return False

        ' The name is lower-cased first so the drive-root cases below match "D:\" as well as
        ' "d:\".
        FolderName = LCase(FolderName)
        Select Case FolderName
            ' These roots return True without asking the file system, so a root like "k:\" counts
            ' as present even when no such drive is mounted.
            Case "a:\", "b:\", "c:\", "d:\", "e:\", "f:\", "g:\", "h:\", "i:\", "j:\", "k:\" ' drive roots accepted without access
                Return True
            Case Else
                Return My.Computer.FileSystem.DirectoryExists(FolderName)
        End Select
    End Function
    '------------------------------------------------------------------------------
    '  ensure that form is contained in window desktop
    '------------------------------------------------------------------------------
    Private SB As Rectangle
    ''' <summary>
    ''' Maximized and minimized forms are left alone, because their Bounds do not describe the
    ''' restored window.
    ''' </summary>
    Friend Sub LimitFormPosition(ByVal f As Form)
        If f.WindowState <> FormWindowState.Normal Then Exit Sub
        GetMaxScreenBounds()
        EnsureFormVisible(f)
    End Sub
    Private Sub GetMaxScreenBounds()
        For Each Screen As Screen In Screen.AllScreens
            SB = Rectangle.Union(SB, Screen.WorkingArea)
        Next
    End Sub
    ''' <summary>
    ''' Clamps size first and position second, so the position limits use the already-shrunk width.
    ''' With a desktop of 1920 px and a form 400 px wide at Left -500, the left limit is 100-400 =
    ''' -300, leaving 100 px on screen.
    ''' </summary>
    Private Sub EnsureFormVisible(ByVal frm As Form)
        With frm
            .Width = Math.Min(.Width, SB.Width) ' not larger than screen
            .Height = Math.Min(.Height, SB.Height) ' not larger than screen
            .Width = Math.Max(.Width, 32) ' not less than X pix
            .Height = Math.Max(.Height, 24)
            ' At least 50 px of the form stay visible at the right edge: with SB.Right = 1920, a
            ' Left of 2000 becomes 1870.
            .Left = Math.Min(.Left, SB.Right - 50) ' not right of desktop
            .Top = Math.Min(.Top, SB.Bottom - 100) ' not below desktop
            .Left = Math.Max(.Left, SB.Left + 100 - .Width) ' not left of desktop
            ' The top may sit at most 10 px above the desktop, which keeps the title bar
            ' reachable.
            .Top = Math.Max(.Top, SB.Top - 10)
        End With
    End Sub
    ''' <summary>
    ''' A maximized or minimized form reports its normal-state rectangle, so a saved position
    ''' restores to the window's un-maximized place.
    ''' </summary>
    Friend Function GetFormRectangle(ByVal frm As Form) As Rectangle
        If frm.WindowState = FormWindowState.Normal Then
            Return frm.Bounds
        Else
            Return frm.RestoreBounds
        End If
    End Function
    '------------------------------------------------------------------------------
    '  Save and Load Lines
    '------------------------------------------------------------------------------
    Private Function TabString(ByVal Name As String, Optional ByVal Value As Double = Double.NaN, Optional ByVal fmt As String = "") As String
        ' Pads the value so that it starts at column 24 for names up to 22 characters: "Form1_Top"
        ' (9 characters) gets 13 spaces after "=". Longer names get no padding.
        Dim TabN As Integer = Math.Max(0, 22 - Name.Length)
        ' A NaN value produces only the name, with no "=" sign. An empty fmt uses the default
        ' numeric format.
        If Double.IsNaN(Value) Then
            Return Name
        Else
            Return Name & "=" & StrDup(TabN, " ") & Value.ToString(fmt)
        End If
    End Function
    Private Function TabString(ByVal Name As String, ByVal Value As Boolean) As String
        Dim TabN As Integer = Math.Max(0, 22 - Name.Length)
        Return Name & "=" & StrDup(TabN, " ") & Value.ToString()
    End Function
    Private Function TabString(ByVal Name As String, ByVal Value As String) As String
        Dim TabN As Integer = Math.Max(0, 22 - Name.Length)
        Return Name & "=" & StrDup(TabN, " ") & Value
    End Function
    Friend Function Val_Double(ByVal l As String) As Double
        ' Val reads only "." as a decimal separator and stops at the first character it cannot
        ' parse. Replacing commas lets "1,5", as ToString writes it under comma cultures, load as
        ' 1.5. Text with no number gives 0.
        Return Val(l.Replace(",", "."))
    End Function

    Private Function Val_Int(ByVal l As String) As Integer
        ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4.
        Return CInt(Val(l))
    End Function
    Friend Function ExtractParamName(ByRef s As String) As String
        ' Splits at the first "=". "RawGain=      1.5" returns "RawGain" and leaves "1.5" in s. A
        ' "====" separator returns an empty name, and a heading such as " Gains" returns "Gains"
        ' with s emptied; no key in Load_INI matches either one.
        Dim I As Integer = InStr(s, "=")
        If I > 0 Then
            ExtractParamName = Trim(Left(s, I - 1))
            s = Trim(Mid(s, I + 1))
        Else
            ExtractParamName = Trim(s)
            s = ""
        End If
    End Function
#End Region

#Region " Save and load INI "
    '------------------------------------------------------------------------------
    '  Default Name
    '------------------------------------------------------------------------------
    Private Function AssemblyName() As String
        Return Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Function
    '------------------------------------------------------------------------------
    '  Save Configurations As
    '------------------------------------------------------------------------------
    Friend Sub SaveConfigurationAs()
        Dim D As New SaveFileDialog
        D.DefaultExt = ".txt"
        D.Filter = "Configuration file (*.txt)|*.txt"
        ' The suggested name is the assembly name plus a sortable timestamp, so repeated saves do
        ' not overwrite each other by default.
        D.FileName = AssemblyName() & "_INI_" & DateTime.Now.ToString("yyyy_MM_dd_HH_mm_ss")
        If D.ShowDialog = DialogResult.OK Then
            Save_INI(D.FileName)
        End If
    End Sub
    '------------------------------------------------------------------------------
    '  Load Configurations As
    '------------------------------------------------------------------------------
    Friend Sub LoadConfiguration()
        Dim D As New OpenFileDialog
        D.Filter = "Configuration file (*.txt)|*.txt"
        If D.ShowDialog = DialogResult.OK Then
            Load_INI(D.FileName)
        End If
    End Sub
    '------------------------------------------------------------------------------
    '  Save Configurations 
    '------------------------------------------------------------------------------
    Friend Sub Save_INI(Optional ByVal iniFileName As String = "")
        If iniFileName = "" Then
            ' With no file given, the settings file sits next to the executable and is named after
            ' the assembly.
            iniFileName = Pribevel.PlatformAdjustedFileName(Application.StartupPath & "\" & AssemblyName() & "_INI.txt", "")
        End If

        Dim sw As StreamWriter = Nothing
        Try
            sw = File.CreateText(iniFileName)


            '-- Status Line
            sw.WriteLine(" Program Params")
            sw.WriteLine("===========================================")
            ' Top and Left come from GetFormRectangle, so a maximized window stores its restored
            ' position. The Integer coordinates pick the Double overload of TabString.
            Dim r As Rectangle = GetFormRectangle(Form1)
            sw.WriteLine(TabString("Form1_Top", r.Top))
            sw.WriteLine(TabString("Form1_Left", r.Left))
            ' The window state is written as the numeric value of the FormWindowState enum, which
            ' Load_INI casts back.
            sw.WriteLine(TabString("Form1_WindowState", CType(Form1.WindowState, Double)))
            sw.WriteLine(TabString("Language", Utils_LocaleNames.Language))
            sw.WriteLine("")

            '-- Gains
            sw.WriteLine(" Gains")
            sw.WriteLine("===========================================")
            ' Gains are written from the numeric value, so they are formatted with the current
            ' culture. The commas this may produce are handled by Val_Double on load.
            sw.WriteLine(TabString("RawGain", Form1.TextBoxRawGain.NumericValue.ToString()))
            sw.WriteLine(TabString("SignalGain", Form1.TextBoxSignalGain.NumericValue.ToString()))
            sw.WriteLine(TabString("AttentionGain", Form1.TextBoxAttentionGain.NumericValue.ToString()))
            sw.WriteLine(TabString("MeditationGain", Form1.TextBoxMeditationGain.NumericValue.ToString()))
            sw.WriteLine(TabString("FocusGain", Form1.TextBoxFocusGain.NumericValue.ToString()))
            sw.WriteLine(TabString("DeltaGain", Form1.TextBoxDeltaGain.NumericValue.ToString()))
            sw.WriteLine(TabString("ThetaGain", Form1.TextBoxThetaGain.NumericValue.ToString()))
            sw.WriteLine(TabString("Alpha1Gain", Form1.TextBoxAlpha1Gain.NumericValue.ToString()))
            sw.WriteLine(TabString("Alpha2Gain", Form1.TextBoxAlpha2Gain.NumericValue.ToString()))
            sw.WriteLine(TabString("Beta1Gain", Form1.TextBoxBeta1Gain.NumericValue.ToString()))
            sw.WriteLine(TabString("Beta2Gain", Form1.TextBoxBeta2Gain.NumericValue.ToString()))
            sw.WriteLine(TabString("Gamma1Gain", Form1.TextBoxGamma1Gain.NumericValue.ToString()))
            sw.WriteLine(TabString("Gamma2Gain", Form1.TextBoxGamma2Gain.NumericValue.ToString()))
            sw.WriteLine("")

            '-- Offsets
            sw.WriteLine(" Offsets")
            sw.WriteLine("===========================================")
            ' Offsets and out slots are stored as the raw text of their boxes and are restored as
            ' text, without conversion.
            sw.WriteLine(TabString("RawOffset", Form1.TextBoxRawOffset.Text))
            sw.WriteLine(TabString("SignalOffset", Form1.TextBoxSignalOffset.Text))
            sw.WriteLine(TabString("AttentionOffset", Form1.TextBoxAttentionOffset.Text))
            sw.WriteLine(TabString("MeditationOffset", Form1.TextBoxMeditationOffset.Text))
            sw.WriteLine(TabString("FocusOffset", Form1.TextBoxFocusOffset.Text))
            sw.WriteLine(TabString("DeltaOffset", Form1.TextBoxDeltaOffset.Text))
            sw.WriteLine(TabString("ThetaOffset", Form1.TextBoxThetaOffset.Text))
            sw.WriteLine(TabString("Alpha1Offset", Form1.TextBoxAlpha1Offset.Text))
            sw.WriteLine(TabString("Alpha2Offset", Form1.TextBoxAlpha2Offset.Text))
            sw.WriteLine(TabString("Beta1Offset", Form1.TextBoxBeta1Offset.Text))
            sw.WriteLine(TabString("Beta2Offset", Form1.TextBoxBeta2Offset.Text))
            sw.WriteLine(TabString("Gamma1Offset", Form1.TextBoxGamma1Offset.Text))
            sw.WriteLine(TabString("Gamma2Offset", Form1.TextBoxGamma2Offset.Text))
            sw.WriteLine("")


            '-- OutSlots
            sw.WriteLine(" Out Slots")
            sw.WriteLine("===========================================")
            sw.WriteLine(TabString("RawOutSlot", Form1.TextBoxRawSlot.Text))
            sw.WriteLine(TabString("SignalOutSlot", Form1.TextBoxSignalSlot.Text))
            sw.WriteLine(TabString("AttentionOutSlot", Form1.TextBoxAttentionSlot.Text))
            sw.WriteLine(TabString("MeditationOutSlot", Form1.TextBoxMeditationSlot.Text))
            sw.WriteLine(TabString("FocusOutSlot", Form1.TextBoxFocusSlot.Text))
            sw.WriteLine(TabString("DeltaOutSlot", Form1.TextBoxDeltaSlot.Text))
            sw.WriteLine(TabString("ThetaOutSlot", Form1.TextBoxThetaSlot.Text))
            sw.WriteLine(TabString("Alpha1OutSlot", Form1.TextBoxAlpha1Slot.Text))
            sw.WriteLine(TabString("Alpha2OutSlot", Form1.TextBoxAlpha2Slot.Text))
            sw.WriteLine(TabString("Beta1OutSlot", Form1.TextBoxBeta1Slot.Text))
            sw.WriteLine(TabString("Beta2OutSlot", Form1.TextBoxBeta2Slot.Text))
            sw.WriteLine(TabString("Gamma1OutSlot", Form1.TextBoxGamma1Slot.Text))
            sw.WriteLine(TabString("Gamma2OutSlot", Form1.TextBoxGamma2Slot.Text))
            sw.WriteLine("")

        Catch
            ' Any failure, from creating the file to a control access, shows this one message.
            ' Lines already written stay in the partly written file.
            MsgBox("Configuration save error", MsgBoxStyle.Exclamation)
        End Try
        ' Close has its own Try because sw is still Nothing if CreateText failed. Errors on Close
        ' are dropped.
        Try
            sw.Close()
        Catch
        End Try
    End Sub
    '------------------------------------------------------------------------------
    '  Load Configurations 
    '------------------------------------------------------------------------------
    Friend Sub Load_INI(Optional ByVal iniFileName As String = "")
        ' With Resume Next, a line that fails to convert or assign is skipped and reading
        ' continues.
        On Error Resume Next
        Dim l As String
        Dim LoadTopPosition As Boolean = False
        ' Position, window state and language are applied only when loading the default settings
        ' file. A configuration picked through LoadConfiguration changes only gains, offsets and
        ' slots.
        If iniFileName = "" Then
            iniFileName = Pribevel.PlatformAdjustedFileName(Application.StartupPath & "\" & AssemblyName() & "_INI.txt", "")
            LoadTopPosition = True
        End If
        ' A missing file leaves every control as it is, but the form position is still clamped
        ' below.
        If My.Computer.FileSystem.FileExists(iniFileName) Then
            Dim sr As StreamReader = File.OpenText(iniFileName)
            Do While sr.EndOfStream = False
                l = sr.ReadLine
                ' Keys are matched by exact, case-sensitive name in any order. Unknown names and
                ' headings are ignored, keys absent from the file leave their control unchanged,
                ' and a key that appears twice takes its last value.
                Select Case ExtractParamName(l)

                    Case "Form1_Top" : If LoadTopPosition Then Form1.Top = Val_Int(l)
                    Case "Form1_Left" : If LoadTopPosition Then Form1.Left = Val_Int(l)
                    ' The stored number is cast straight back to FormWindowState.
                    Case "Form1_WindowState" : If LoadTopPosition Then Form1.WindowState = CType(Val_Int(l), FormWindowState)
                    Case "Language" : If LoadTopPosition Then Utils_LocaleNames.Language = l

                    ' Gains go through Val_Double, so a non-numeric value loads as 0.
                    Case "RawGain" : Form1.TextBoxRawGain.NumericValue = Val_Double(l)
                    Case "SignalGain" : Form1.TextBoxSignalGain.NumericValue = Val_Double(l)
                    Case "AttentionGain" : Form1.TextBoxAttentionGain.NumericValue = Val_Double(l)
                    Case "MeditationGain" : Form1.TextBoxMeditationGain.NumericValue = Val_Double(l)
                    Case "FocusGain" : Form1.TextBoxFocusGain.NumericValue = Val_Double(l)
                    Case "DeltaGain" : Form1.TextBoxDeltaGain.NumericValue = Val_Double(l)
                    Case "ThetaGain" : Form1.TextBoxThetaGain.NumericValue = Val_Double(l)
                    Case "Alpha1Gain" : Form1.TextBoxAlpha1Gain.NumericValue = Val_Double(l)
                    Case "Alpha2Gain" : Form1.TextBoxAlpha2Gain.NumericValue = Val_Double(l)
                    Case "Beta1Gain" : Form1.TextBoxBeta1Gain.NumericValue = Val_Double(l)
                    Case "Beta2Gain" : Form1.TextBoxBeta2Gain.NumericValue = Val_Double(l)
                    Case "Gamma1Gain" : Form1.TextBoxGamma1Gain.NumericValue = Val_Double(l)
                    Case "Gamma2Gain" : Form1.TextBoxGamma2Gain.NumericValue = Val_Double(l)

                    Case "RawOffset" : Form1.TextBoxRawOffset.Text = l
                    Case "SignalOffset" : Form1.TextBoxSignalOffset.Text = l
                    Case "AttentionOffset" : Form1.TextBoxAttentionOffset.Text = l
                    Case "MeditationOffset" : Form1.TextBoxMeditationOffset.Text = l
                    Case "FocusOffset" : Form1.TextBoxFocusOffset.Text = l
                    Case "DeltaOffset" : Form1.TextBoxDeltaOffset.Text = l
                    Case "ThetaOffset" : Form1.TextBoxThetaOffset.Text = l
                    Case "Alpha1Offset" : Form1.TextBoxAlpha1Offset.Text = l
                    Case "Alpha2Offset" : Form1.TextBoxAlpha2Offset.Text = l
                    Case "Beta1Offset" : Form1.TextBoxBeta1Offset.Text = l
                    Case "Beta2Offset" : Form1.TextBoxBeta2Offset.Text = l
                    Case "Gamma1Offset" : Form1.TextBoxGamma1Offset.Text = l
                    Case "Gamma2Offset" : Form1.TextBoxGamma2Offset.Text = l

                    Case "RawOutSlot" : Form1.TextBoxRawSlot.Text = l
                    Case "SignalOutSlot" : Form1.TextBoxSignalSlot.Text = l
                    Case "AttentionOutSlot" : Form1.TextBoxAttentionSlot.Text = l
                    Case "MeditationOutSlot" : Form1.TextBoxMeditationSlot.Text = l
                    Case "FocusOutSlot" : Form1.TextBoxFocusSlot.Text = l
                    Case "DeltaOutSlot" : Form1.TextBoxDeltaSlot.Text = l
                    Case "ThetaOutSlot" : Form1.TextBoxThetaSlot.Text = l
                    Case "Alpha1OutSlot" : Form1.TextBoxAlpha1Slot.Text = l
                    Case "Alpha2OutSlot" : Form1.TextBoxAlpha2Slot.Text = l
                    Case "Beta1OutSlot" : Form1.TextBoxBeta1Slot.Text = l
                    Case "Beta2OutSlot" : Form1.TextBoxBeta2Slot.Text = l
                    Case "Gamma1OutSlot" : Form1.TextBoxGamma1Slot.Text = l
                    Case "Gamma2OutSlot" : Form1.TextBoxGamma2Slot.Text = l

                End Select
            Loop
            sr.Close()
        End If
        ' Runs after the loop so that loaded Top and Left are pulled back onto the current
        ' screens. It does nothing if the loaded state is not Normal.
        LimitFormPosition(Form1)
    End Sub
#End Region

#Region " Save Scope Images"
    Public Sub SaveImage(ByVal img As Image, ByVal filename As String, ByVal extension As String, ByVal Quality As Integer)
        extension = LCase(extension)
        ' Whatever extension the name had is replaced by the requested one: "scope.png" with "JPG"
        ' becomes "scope.jpg".
        filename = RemoveExtension(filename)
        filename &= "." & extension
        ' A Nothing image returns quietly, before any existing file is removed.
        If img Is Nothing Then Exit Sub
        Try
            ' Any file already at the target path is deleted before saving.
            File_Kill(filename)
            ' Only the exact extension "jpg" gets the quality parameter. Every other extension is
            ' saved with the format chosen by ImageFormatFromFileExtension.
            If extension = "jpg" Then
                ' encoder parameter for image quality 
                Dim myEncoderParameters As New EncoderParameters(1)
                'create encoder parameter with the given Quality
                myEncoderParameters.Param(0) = New EncoderParameter(System.Drawing.Imaging.Encoder.Quality, Quality)
                ' the image encoders: 1 is JPEG
                img.Save(filename, ImageCodecInfo.GetImageEncoders()(1), myEncoderParameters)

            Else
                img.Save(filename, ImageFormatFromFileExtension(extension))
            End If

        Catch
            ' Delete and encode failures alike end in this message, and no exception reaches the
            ' caller.
            MsgBox("Image save error", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Function ImageFormatFromFileExtension(ByVal extension As String) As System.Drawing.Imaging.ImageFormat
        ' Unlisted extensions fall back to JPEG, so "jpeg" or "tif" are encoded as JPEG while
        ' keeping their own extension in the file name.
        Select Case LCase(extension)
            Case "jpg" : Return Imaging.ImageFormat.Jpeg
            Case "png" : Return Imaging.ImageFormat.Png
            Case "tiff" : Return Imaging.ImageFormat.Tiff
            Case "exif" : Return Imaging.ImageFormat.Exif
            Case "emf" : Return Imaging.ImageFormat.Emf
            Case "wmf" : Return Imaging.ImageFormat.Wmf
            Case "gif" : Return Imaging.ImageFormat.Gif
            Case "bmp" : Return Imaging.ImageFormat.Bmp
            Case Else : Return Imaging.ImageFormat.Jpeg
        End Select
    End Function
    '------------------------------------------------------------------------------
    '  File utilities
    '------------------------------------------------------------------------------
    Friend Sub File_Kill(ByVal filename As String)
        ' Checking first means a missing file is not an error, so SaveImage can call this for new
        ' names.
        If My.Computer.FileSystem.FileExists(filename) Then
            ' Errors may show a dialog. The file skips the Recycle Bin. FileIO.FileSystem is called
            ' directly: under Mono, My.Computer.FileSystem.DeleteFile deletes a directory instead.
            FileIO.FileSystem.DeleteFile(filename, FileIO.UIOption.OnlyErrorDialogs, _
        FileIO.RecycleOption.DeletePermanently)
        End If
    End Sub
    '------------------------------------------------------------------------------
    '   Save images from Scopes or Controls
    '------------------------------------------------------------------------------
    Friend Sub SaveImage(ByVal Prefix As String, ByVal cnt As Control)
        ' The snapshot is taken before the dialog opens, so it shows the control as it was at the
        ' moment of the call.
        Dim img As Image = GetImage(cnt)
        Dim Dialog As New SaveFileDialog
        Dialog.Filter = "Portable network graphics (*.png)|*.png|JPEG image (*.jpg)|*.jpg"
        Dialog.FileName = Prefix & DateTime.Now.ToString("yyyy_MM_dd_HH_mm_ss")
        ' FilterIndex counts from 1, so 2 is the JPEG entry and any other index saves as PNG. JPEG
        ' is written at quality 100.
        If Dialog.ShowDialog() = DialogResult.OK Then SaveImage(img, Dialog.FileName, If(Dialog.FilterIndex = 2, "jpg", "png"), 100)
        ' The bitmap is disposed whether the dialog was confirmed or cancelled.
        img.Dispose()
    End Sub

    ''' <summary>
    ''' The caller owns the returned Bitmap and must dispose it. A control with zero width or height
    ''' makes the Bitmap constructor throw ArgumentException.
    ''' </summary>
    Friend Function GetImage(ByVal cnt As Control) As Bitmap
        ' create bitmap with cnt size
        Dim bm As New Bitmap(cnt.Width, cnt.Height)
        ' draw cnt on the bm
        cnt.DrawToBitmap(bm, New Rectangle(0, 0, cnt.Width, cnt.Height))
        Return bm
    End Function

#End Region

End Module
