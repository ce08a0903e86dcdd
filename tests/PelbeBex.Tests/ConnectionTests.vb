''' <summary>
''' Drives the running form through a serial connection whose port is a file named COM12 in the
''' working folder. The file is filled either by Headset.Main, which replays reading lines at a set
''' interval, or by WritePort, which writes every packet before connecting. Each test clicks Start
''' and then waits on the state text and the button states, which the form sets on its UI thread. It
''' then reads the results from text boxes, progress bars or the shared slot file. Because every
''' test uses the same form, the slot test puts its moved slots back at the end.
''' </summary>
Public Class ConnectionTests
    Private Const Line1 As String = "PoorSignal=0 Attention=10 Meditation=10 Raw=0"
    Private Const Line2 As String = "PoorSignal=26 Attention=40 Meditation=60 Raw=-35 EegPowerDelta=52000 EegPowerTheta=31000 EegPowerAlpha1=9050 EegPowerAlpha2=8000 EegPowerBeta1=7000 EegPowerBeta2=6000 EegPowerGamma1=3000 EegPowerGamma2=200000"

    ''' <summary>The program starts with no port, before a test makes one.</summary>
    Public Sub New()
        Assert.NotNull(Form)
    End Sub

    ''' <summary>The headset stand-in, on a named pipe, as the README starts it.</summary>
    Private Function StartHeadset(ByVal interval As Integer, ByVal ParamArray lines As String()) As Task(Of Integer)
        ' The lines go into a fresh temp file, and Headset.Main gets that file's path and the
        ' interval as text as its argument list.
        Dim readings As String = Path.GetTempFileName()
        File.WriteAllLines(readings, lines)
        Dim run As Task(Of Integer) = Task.Run(Function() Global.Headset.Headset.Main({readings, CStr(interval)}))
        ' Headset.Main runs on the thread pool, and only the COM12 file shows that it is ready;
        ' returning before the file exists would let the click find no port.
        WaitFor(Function() File.Exists("COM12"))
        Return run
    End Function

    Private Sub Connect()
        ' Either the start-up connection attempt or the end of the previous test's connection may
        ' still hold Start disabled, and the stop test shows that a click on a disabled button
        ' does nothing.
        WaitFor(Function() OnUI(Function(f) f.Button_StartConnection.Enabled))
        ClickButton(Form.Button_StartConnection)
    End Sub

    <Fact>
    Public Sub StartConnection_ConnectsToTheHeadset_AndShowsItsEndWhenItStops()
        Dim headset As Task(Of Integer) = StartHeadset(300, Line1, Line2)
        Connect()
        WaitForState("BCI device connected on COM12")
        WaitFor(Function() OnUI(Function(f) f.Button_StopConnection.Enabled AndAlso Not f.Button_StartConnection.Enabled))
        ' No click comes before this state: running out of reading lines is what ends the
        ' connection.
        WaitForState("BCI device disconnected.")
        WaitFor(Function() OnUI(Function(f) f.Button_StartConnection.Enabled AndAlso Not f.Button_StopConnection.Enabled))
        Assert.True(headset.Wait(5000))
        ' Once Headset.Main has returned the COM12 file is gone, so the next test starts with no
        ' port.
        Assert.False(File.Exists("COM12"))
    End Sub

    <Fact>
    Public Sub Readings_ShowReceivedDataOutDataAndBars_ForEveryRow()
        OnUI(Sub(f)
                 ' The gain multiplies and the offset is added after it: raw -35 × 1 + 500 = 465,
                 ' and attention 40 × 2 + 100 = 180.
                 f.TextBoxRawGain.NumericValue = 1 : f.TextBoxRawOffset.Text = "500"
                 f.TextBoxSignalGain.NumericValue = 1 : f.TextBoxSignalOffset.Text = "0"
                 f.TextBoxAttentionGain.NumericValue = 2 : f.TextBoxAttentionOffset.Text = "100"
                 f.TextBoxMeditationGain.NumericValue = 1 : f.TextBoxMeditationOffset.Text = "0"
                 f.TextBoxFocusGain.NumericValue = 4 : f.TextBoxFocusOffset.Text = "0"
                 ' Delta gives 52000 × 0.01 = 520 and Alpha1 gives 9050 × 0.01 = 90.5, while
                 ' Gamma2 gives 200000 × 0.01 = 2000, which is then held at 1000.
                 f.TextBoxDeltaGain.NumericValue = 0.01 : f.TextBoxAlpha1Gain.NumericValue = 0.01 : f.TextBoxGamma2Gain.NumericValue = 0.01
             End Sub)
        ' Both packets are in the file before the connection opens, so the connection ends once
        ' the file has been read.
        WritePort(Line1, Line2)
        Connect()
        WaitForState("BCI device disconnected.")
        ' The wait holds off the asserts until Line2 has been processed, so they never see the
        ' first row's values.
        WaitFor(Function() OnUI(Function(f) f.TextBoxRawOut.Text) = "465")
        OnUI(Sub(f)
                 Assert.Equal("-35", f.TextBoxraw.Text)
                 Assert.Equal(465, f.ProgressBarRaw.Value)
                 Assert.Equal("26", f.TextBoxSignalOut.Text)
                 Assert.Equal("180", f.TextBoxAttentionOut.Text)
                 Assert.Equal("60", f.TextBoxMeditationOut.Text)
                 ' Focus: the mean of attention and meditation, 50, times 4; the attention offset is not in it.
                 Assert.Equal("50", f.TextBoxFocus.Text)
                 Assert.Equal("200", f.TextBoxFocusOut.Text)
                 Assert.Equal(200, f.ProgressBarFocus.Value)
                 Assert.Equal("52000", f.TextBoxDelta.Text)
                 Assert.Equal("520", f.TextBoxDeltaOut.Text)
                 ' Bands are rounded (90.5 to even) and held at 1000.
                 Assert.Equal("90", f.TextBoxAlpha1Out.Text)
                 Assert.Equal("1000", f.TextBoxGamma2Out.Text)
                 Assert.Equal(1000, f.ProgressBarGamma2.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub SlotOutput_EachRowInItsSlot_AMovedSlot_AndSlotMinusOneWritesNothing()
        OnUI(Sub(f)
                 f.TextBoxAttentionGain.NumericValue = 1 : f.TextBoxAttentionOffset.Text = "0"
                 f.TextBoxMeditationGain.NumericValue = 1 : f.TextBoxMeditationOffset.Text = "0"
                 f.TextBoxRawGain.NumericValue = 1 : f.TextBoxRawOffset.Text = "500"
                 f.TextBoxDeltaGain.NumericValue = 0.01 : f.TextBoxDeltaOffset.Text = "0"
                 ' Attention moves from its usual slot 120 to slot 7, and meditation, usually in
                 ' slot 130, gets -1.
                 f.TextBoxAttentionSlot.Text = "7"
                 f.TextBoxMeditationSlot.Text = "-1"
                 ' Slot 999 is the highest a slot box accepts; both values are set up to be wiped
                 ' when the connection opens.
                 Slots.WriteSlot(999, 5)
                 Slots.WriteSlot(130, 5)
             End Sub)
        Dim headset As Task(Of Integer) = StartHeadset(600, Line1, Line2)
        Connect()
        WaitForState("BCI device disconnected.")
        headset.Wait(5000)
        ' A new connection cleared every slot, then the second reading was written.
        Assert.Equal(0.0F, ReadSlot(999))
        ' Raw keeps slot 100 with -35 + 500 = 465, and delta's slot 150 gets 52000 × 0.01 = 520.
        Assert.Equal(465.0F, ReadSlot(100))
        Assert.Equal(40.0F, ReadSlot(7))
        Assert.Equal(0.0F, ReadSlot(120))
        Assert.Equal(0.0F, ReadSlot(130))
        Assert.Equal(520.0F, ReadSlot(150))
        ' Puts both slots back as they were, because every later test shares this form.
        OnUI(Sub(f)
                 f.TextBoxAttentionSlot.Text = "120"
                 f.TextBoxMeditationSlot.Text = "130"
             End Sub)
    End Sub

    <Fact>
    Public Sub StopConnection_DisconnectsWhileTheHeadsetRuns_AndADisabledButtonDoesNothing()
        Dim headset As Task(Of Integer) = StartHeadset(200, Enumerable.Repeat(Line1, 50).ToArray())
        Connect()
        WaitForState("BCI device connected on COM12")
        WaitFor(Function() OnUI(Function(f) f.Button_StopConnection.Enabled))
        ' Start is disabled while connected, so this click must leave the state text unchanged.
        ClickButton(Form.Button_StartConnection)
        Threading.Thread.Sleep(300)
        Assert.Equal("BCI device connected on COM12", OnUI(Function(f) f.TextBoxState.Text))
        ClickButton(Form.Button_StopConnection)
        WaitForState("BCI device disconnected.")
        WaitFor(Function() OnUI(Function(f) f.Button_StartConnection.Enabled AndAlso Not f.Button_StopConnection.Enabled))
        ' The wait succeeds well before the fifty lines could finish, which shows that stopping
        ' also ended the headset's run.
        Assert.True(headset.Wait(5000))
    End Sub

    <Fact>
    Public Sub Connector_ReportsAFailedConnection_WhenThePortHoldsNoGoodPacket()
        ' These bytes, written straight to the port file, must make the connector give up with a
        ' failure rather than report a connection.
        File.WriteAllBytes("COM12", New Byte() {&HAA, &HAA, 2, 4, 40, 0, 1, 2, 3})
        Connect()
        WaitForState("BCI device connection failed.")
        ' Removing the file leaves no port for the next test.
        File.Delete("COM12")
    End Sub
End Class
