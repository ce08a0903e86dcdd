''' <summary>
''' Starts PelbeBex once for the whole run, as the program starts itself: My.MyApplication.Main on
''' a thread of its own, which then runs the window's message loop and timers. Form1 is the
''' default instance of that thread, so tests touch it only through OnUI. No test closes it:
''' closing Form1 ends the process.
''' </summary>
Friend Module Program
    Friend Const Settings As String = "PelbeBex_INI.txt"
    Private ReadOnly Started As New Lazy(Of Form1)(AddressOf Start)

    ''' <summary>What the window showed when its start had finished, before any test changed it.</summary>
    Friend StartTitle, StartGain, StartMenuHelp, StartState As String

    Friend ReadOnly Property Form As Form1
        Get
            Return Started.Value
        End Get
    End Property

    Private Function Start() As Form1
        File.Delete("COM12")
        ' A settings file from an earlier run: the start must apply it.
        File.WriteAllLines(Path.Combine(Application.StartupPath, Settings), {"RawGain= 2.5", "Language= Italian"})
        Dim ui As New Threading.Thread(Sub() Global.PelbeBex.My.MyApplication.Main(New String() {}))
        ui.IsBackground = True
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        WaitFor(Function() EventsAreEnabled AndAlso Application.OpenForms.Count > 0)
        Dim f As Form1 = CType(Application.OpenForms(0), Form1)
        f.Invoke(Sub()
                     StartTitle = f.Text
                     StartGain = f.TextBoxRawGain.Text
                     StartMenuHelp = f.Menu_Help.Text
                 End Sub)
        WaitFor(Function() CStr(f.Invoke(Function() f.TextBoxState.Text)).EndsWith("found."))
        StartState = CStr(f.Invoke(Function() f.TextBoxState.Text))
        Return f
    End Function

    Friend Function OnUI(Of T)(ByVal work As Func(Of Form1, T)) As T
        Return CType(Form.Invoke(Function() work(Form)), T)
    End Function

    Friend Sub OnUI(ByVal work As Action(Of Form1))
        Form.Invoke(Sub() work(Form))
    End Sub

    Friend Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10)
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("Condition not met in " & seconds & " s")
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Friend Sub WaitForState(ByVal state As String)
        WaitFor(Function() OnUI(Function(f) f.TextBoxState.Text) = state)
    End Sub

    ''' <summary>Calls a control's protected handler, as a key press or a mouse action would.</summary>
    Friend Sub Raise(ByVal control As Control, ByVal handler As String, ByVal e As EventArgs)
        OnUI(Sub(f) GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e}))
    End Sub

    Friend Sub ClickButton(ByVal button As MyButton)
        Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, button.Width \ 2, button.Height \ 2, 0))
    End Sub

    ''' <summary>A plain file named like the port, holding one packet a reading line.</summary>
    Friend Sub WritePort(ByVal ParamArray lines As String())
        Using port As New FileStream("COM12", FileMode.Create)
            For Each line As String In lines
                Dim packet As Byte() = Global.Headset.Headset.Packet(line)
                port.Write(packet, 0, packet.Length)
            Next
        End Using
    End Sub

    ''' <summary>Reads a slot the way another program does: from the shared file.</summary>
    Friend Function ReadSlot(ByVal slot As Integer) As Single
        Using s As New FileStream(Path.Combine(Path.GetTempPath(), "Pribevel_Slots.bin"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim bytes(3) As Byte
            s.Position = slot * 4
            s.Read(bytes, 0, 4)
            Return BitConverter.ToSingle(bytes, 0)
        End Using
    End Function
End Module
