Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''*************   SLOTS   *************'''''''''''''''''''''''''''''' '''''''''''''''''''''''''''''''''

#Region "SLOTS"
    ''' <summary>
    ''' Copies the slot numbers from the text boxes into fields. Integer fields start at 0, so
    ''' channels write to slot 0 until this has run.
    ''' </summary>
    Private Sub UpdateSlots()

        RawSlot = TextBoxRawSlot.NumericValueInteger
        SignalSlot = TextBoxSignalSlot.NumericValueInteger
        AttentionSlot = TextBoxAttentionSlot.NumericValueInteger
        MeditationSlot = TextBoxMeditationSlot.NumericValueInteger
        FocusSlot = TextBoxFocusSlot.NumericValueInteger

        DeltaSlot = TextBoxDeltaSlot.NumericValueInteger
        ThetaSlot = TextBoxThetaSlot.NumericValueInteger
        Alpha1Slot = TextBoxAlpha1Slot.NumericValueInteger
        Alpha2Slot = TextBoxAlpha2Slot.NumericValueInteger
        Beta1Slot = TextBoxBeta1Slot.NumericValueInteger
        Beta2Slot = TextBoxBeta2Slot.NumericValueInteger
        Gamma1Slot = TextBoxGamma1Slot.NumericValueInteger
        Gamma2Slot = TextBoxGamma2Slot.NumericValueInteger

    End Sub

    ''' <summary>
    ''' The port name is fixed. The connector reports the outcome through the DeviceFound,
    ''' DeviceConnected, DeviceConnectFail and DeviceNotFound handlers, which set stateString and
    ''' flagConnected.
    ''' </summary>
    Private Sub StartConnection()
        '-- Start the connection on the specified COM port

        'Start the connection to the device's COM port: COM12 if is other you can change it
        conn1.ConnectScan("COM12")

        ' Start the timer
        Timer1.Interval = 100
        ' Timer1 refreshes the values and Timer2 refreshes the connection state and buttons, both
        ' every 100 ms.
        Timer1.Start()

        ' Start the timer
        Timer2.Interval = 100
        Timer2.Start()

    End Sub

    ''' <summary>
    ''' Timers keep running and flagConnected is not changed here. The buttons swap back only after
    ''' a disconnect, failure or not-found handler clears flagConnected.
    ''' </summary>
    Private Sub StopConnection()

        ' -- Stop the connection

        'Stop the connection
        conn1.EKGstopDetection()

        ' Stop the scan
        conn1.StopScan()

        'Close the connection
        conn1.Close()

    End Sub

    ''' <summary>
    ''' End stops the program at once without the normal form closing sequence, so the settings must
    ''' be saved and the connection closed before it.
    ''' </summary>
    Private Sub CloseAllAndExit()
        Call Save_INI("")
        StopConnection()
        End
    End Sub

    ''' <summary>
    ''' e arrives as EventArgs and is converted to DeviceEventArgs to reach the device. The data
    ''' handler is attached before flagConnected is set, so samples may arrive before the buttons
    ''' change.
    ''' </summary>
    Private Sub conn1_DeviceConnected(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceConnected

        'Recuperations device
        Dim device As NeuroSky.ThinkGear.Connector.DeviceEventArgs = e

        ' and create new event handler for this Headset
        stateString = "New Headset Created."

        ' Data recive Handler
        AddHandler device.Device.DataReceived, AddressOf OnDataReceived

        'Show connection in TextBoxState if the connection is completed
        stateString = "BCI device connected on " + device.Device.PortName

        ' Timer2 reads this on its next tick to reset slots and display and to swap the buttons.
        flagConnected = True

    End Sub

    Private Sub conn1_DeviceConnectFail(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceConnectFail
        'Show state if the connection is failed
        stateString = "BCI device connection failed."
        flagConnected = False
    End Sub

    Private Sub conn1_DeviceDisconnected(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceDisconnected
        'Show state if the device is disconnected
        stateString = "BCI device disconnected."
        flagConnected = False
    End Sub

    Private Sub conn1_DeviceNotFound(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceNotFound
        'Show state if the device is not found
        stateString = "BCI device not found."
        flagConnected = False
    End Sub

    Private Sub conn1_DeviceFound(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceFound
        'Show state if the device is found if can connect it to the host
        stateString = "BCI device found."
    End Sub

    Private Sub conn1_DeviceValidating(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.DeviceValidating
        'Show state of the connection
        stateString = "Searching BCI device."
    End Sub

    Private Sub conn1_EKGPersonalizationEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles conn1.EKGPersonalizationEvent
        ' Event for ECG signal'in this case off because all the events handled by OnDataReceived

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' EventsAreEnabled gates both timers, so no UI refresh happens while it is False.
        If EventsAreEnabled = True Then 'prevent recursive loops
            ' Update GUI
            UpdateUserInterface()
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Check if the GUI for the connection is configured or not
        If EventsAreEnabled = True Then 'prevent recursive loops
            ' flagConnected is set only by the connector event handlers. This tick turns it into
            ' button states and status text.
            If flagConnected = True Then

                ' The Start button is still enabled only on the first tick after a connection is
                ' made. Slots and display are therefore cleared once per connection, not on every
                ' tick.
                If Button_StartConnection.Enabled = True Then
                    ' the first time that I press the button initialize the userinterface
                    ResetSlots()
                    ' Sets all progress bars to 0 and empties the text boxes, so values from a
                    ' previous connection are not shown.
                    ResetUserInterface()
                End If

                Button_StartConnection.Enabled = False

                Button_StopConnection.Enabled = True

            Else

                ' The buttons are swapped back only when they are still in the connected state, so
                ' the Enabled properties are not rewritten on every tick while disconnected.
                If Button_StartConnection.Enabled = False Then

                    Button_StartConnection.Enabled = True

                    Button_StopConnection.Enabled = False

                End If

            End If

            ' View the state of the connection
            TextBoxState.Text = stateString

        End If
    End Sub
#End Region

    '--------------------------------------------------------------------------------
    ' LOAD and SAVE
    '--------------------------------------------------------------------------------

#Region " LOAD and SAVE "
    Private Sub Menu_File_LoadConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_File_LoadConfiguration.Click
        LoadConfiguration()
    End Sub
    Private Sub Menu_File_SaveConfigurationAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_File_SaveConfigurationAs.Click
        SaveConfigurationAs()
    End Sub
    Private Sub Menu_File_SaveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_File_SaveImage.Click
        SaveImage("PelbeBex_", Me)
    End Sub
    Private Sub Menu_File_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_File_Exit.Click
        CloseAllAndExit()
    End Sub

    Private Sub Menu_Language_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Language.DropDownOpening
        For Each MI As ToolStripMenuItem In Menu_Language.DropDownItems
            ' Matches menu item names ending in the current language name, ignoring case, such as
            ' Menu_Language_English for "English". Select only highlights the item.
            If MI.Name.EndsWith(Language, StringComparison.InvariantCultureIgnoreCase) Then
                MI.Select()
            End If
        Next
    End Sub
    Private Sub Menu_Language_Deutsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_Deutsch.Click
        ' SetLocales applies the language before Save_INI stores it, so the choice is kept for the
        ' next start.
        Language = "Deutsch"
        SetLocales()
        Save_INI("")
    End Sub
    Private Sub Menu_Language_English_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_English.Click
        Language = "English"
        SetLocales()
        Save_INI("")
    End Sub
    Private Sub Menu_Language_Espanol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_Espanol.Click
        Language = "Espanol"
        SetLocales()
        Save_INI("")
    End Sub
    Private Sub Menu_Language_Francais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_Francais.Click
        Language = "Francais"
        SetLocales()
        Save_INI("")
    End Sub
    Private Sub Menu_Language_Italian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_Italian.Click
        Language = "Italian"
        SetLocales()
        Save_INI("")
    End Sub
    Private Sub Menu_Language_Japanese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Language_Japanese.Click
        Language = "Japanese"
        SetLocales()
        Save_INI("")
    End Sub

    Private Sub Menu_Help_ProgramHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Help_ProgramHelp.Click
        OpenLocalizedHelp("PelbeBex_Help", ".pdf")
    End Sub
    Private Sub Menu_Help_OpenProgramFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Help_OpenProgramFolder.Click
        Process.Start(Application.StartupPath)
    End Sub
    ''' <summary>
    ''' Search order: the first three letters of Language in upper case, then _ENG, then _ITA, then
    ''' no suffix. For example, name "PelbeBex_Help", ext ".pdf" and Language "Francais" try
    ''' Docs\PelbeBex_Help_FRA.pdf first. If none exists nothing is opened and no message is shown.
    ''' </summary>
    Private Sub OpenLocalizedHelp(ByVal name As String, Optional ByVal ext As String = ".rtf")
        Dim FileName As String
        FileName = PlatformAdjustedFileName(Application.StartupPath & "\Docs\" & name & "_" & Strings.Left(Language, 3).ToUpper & ext, "")
        If FileExists(FileName) Then
            Process.Start(FileName)
        Else
            FileName = PlatformAdjustedFileName(Application.StartupPath & "\Docs\" & name & "_ENG" & ext, "")
            If FileExists(FileName) Then
                Process.Start(FileName)
            Else
                FileName = PlatformAdjustedFileName(Application.StartupPath & "\Docs\" & name & "_ITA" & ext, "")
                If FileExists(FileName) Then
                    Process.Start(FileName)
                Else
                    FileName = PlatformAdjustedFileName(Application.StartupPath & "\Docs\" & name & ext, "")
                    If FileExists(FileName) Then
                        Process.Start(FileName)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Menu_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_About.Click
        Form_About.ShowDialog()
    End Sub


    Private Sub ToolStripButton_SaveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_SaveImage.Click

        ' Hiding and showing the button, then Refresh, repaints the form synchronously before
        ' SaveImage captures it.
        ToolStripButton_SaveImage.Visible = False
        ToolStripButton_SaveImage.Visible = True
        Me.Refresh()
        SaveImage("PelbeBex_", Me)
    End Sub

#End Region


    Private Sub ResetSlots()
        Dim n As Integer
        ' Writes 0 to slot indices 0 through 999 inclusive. Slots configured outside that range
        ' are not cleared.
        For n = 0 To Slots.SlotCount - 1

            'Initialize slots
            Slots.WriteSlot(n, 0)

        Next
    End Sub

    Private Sub ResetUserInterface()

        TextBoxState.Text = ""

        '''''' state

        TextBoxraw.Text = ""
        TextBoxRawOut.Text = ""
        ProgressBarRaw.Value = 0

        TextBoxSignal.Text = ""
        TextBoxSignalOut.Text = ""
        ProgressBarSignal.Value = 0

        TextBoxAttention.Text = ""
        TextBoxAttentionOut.Text = ""
        ProgressBarAttention.Value = 0

        TextBoxMeditation.Text = ""
        TextBoxMeditationOut.Text = ""
        ProgressBarMeditation.Value = 0

        TextBoxFocus.Text = ""
        TextBoxFocusOut.Text = ""
        ProgressBarFocus.Value = 0

        TextBoxDelta.Text = ""
        TextBoxDeltaOut.Text = ""
        ProgressBarDelta.Value = 0

        TextBoxTheta.Text = ""
        TextBoxThetaOut.Text = ""
        ProgressBarTheta.Value = 0

        TextBoxAlpha1.Text = ""
        TextBoxAlpha1Out.Text = ""
        ProgressBarAlpha1.Value = 0

        TextBoxAlpha2.Text = ""
        TextBoxAlpha2Out.Text = ""
        ProgressBarAlpha2.Value = 0

        TextBoxBeta1.Text = ""
        TextBoxBeta1Out.Text = ""
        ProgressBarBeta1.Value = 0

        TextBoxBeta2.Text = ""
        TextBoxBeta2Out.Text = ""
        ProgressBarBeta2.Value = 0

        TextBoxGamma1.Text = ""
        TextBoxGamma1Out.Text = ""
        ProgressBarGamma1.Value = 0

        TextBoxGamma2.Text = ""
        TextBoxGamma2Out.Text = ""
        ProgressBarGamma2.Value = 0

    End Sub

    ''' <summary>
    ''' Copies the fields filled by OnDataReceived into the controls. OnDataReceived writes only
    ''' fields and slots and never touches a control, so the screen lags the data by up to one
    ''' Timer1 tick (100 ms).
    ''' </summary>
    Private Sub UpdateUserInterface()

        TextBoxraw.Text = rawVal.ToString
        TextBoxRawOut.Text = rawValue.ToString
        ' ProgressBar.Value throws if set outside Minimum..Maximum, so each bar's range must cover
        ' the clamped 0–1000 output. CInt also rounds halves to even here.
        ProgressBarRaw.Value = CInt(rawValue)

        TextBoxSignal.Text = sigVal.ToString
        TextBoxSignalOut.Text = signalValue.ToString
        ProgressBarSignal.Value = CInt(signalValue)

        TextBoxAttention.Text = attVal.ToString
        TextBoxAttentionOut.Text = attentionValue.ToString
        ProgressBarAttention.Value = CInt(attentionValue)

        TextBoxMeditation.Text = medVal.ToString
        TextBoxMeditationOut.Text = meditationValue.ToString
        ProgressBarMeditation.Value = CInt(meditationValue)

        TextBoxFocus.Text = focVal.ToString
        TextBoxFocusOut.Text = focusValue.ToString
        ProgressBarFocus.Value = CInt(focusValue)

        TextBoxDelta.Text = deltaVal.ToString
        TextBoxDeltaOut.Text = deltaValue.ToString
        ProgressBarDelta.Value = CInt(deltaValue)

        TextBoxTheta.Text = thetaVal.ToString
        TextBoxThetaOut.Text = thetaValue.ToString
        ProgressBarTheta.Value = CInt(thetaValue)

        TextBoxAlpha1.Text = alpha1Val.ToString
        TextBoxAlpha1Out.Text = alpha1Value.ToString
        ProgressBarAlpha1.Value = CInt(alpha1Value)

        TextBoxAlpha2.Text = alpha2Val.ToString
        TextBoxAlpha2Out.Text = alpha2Value.ToString
        ProgressBarAlpha2.Value = CInt(alpha2Value)

        TextBoxBeta1.Text = beta1Val.ToString
        TextBoxBeta1Out.Text = beta1Value.ToString
        ProgressBarBeta1.Value = CInt(beta1Value)

        TextBoxBeta2.Text = beta2Val.ToString
        TextBoxBeta2Out.Text = beta2Value.ToString
        ProgressBarBeta2.Value = CInt(beta2Value)

        TextBoxGamma1.Text = gamma1Val.ToString
        TextBoxGamma1Out.Text = gamma1Value.ToString
        ProgressBarGamma1.Value = CInt(gamma1Value)

        TextBoxGamma2.Text = gamma2Val.ToString
        TextBoxGamma2Out.Text = gamma2Value.ToString
        ProgressBarGamma2.Value = CInt(gamma2Value)

    End Sub

    ' Event Handler that import data from MindWave headset
    Private Sub OnDataReceived(ByVal sender As Object, ByVal e As EventArgs)

        ' Recuperations data
        Dim data As NeuroSky.ThinkGear.Device.DataEventArgs = e

        'parser data from the dataesivd by the headset
        Dim tgp As New NeuroSky.ThinkGear.TGParser

        ' reading parse data
        tgp.Read(data.DataRowArray)

        Dim i As Integer
        Dim value As Double


        ' Each parsed row can carry any subset of the keys. A missing key leaves that channel's
        ' input, output and slot at their previous values.
        For i = 0 To tgp.ParsedData.Length - 1

            ' Import data RAW
            If (tgp.ParsedData(i).ContainsKey("Raw") = True) Then

                ' Raw Value
                rawVal = tgp.ParsedData(i)("Raw")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxRawOffset.NumericValue + (rawVal * TextBoxRawGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    ' The clamp keeps every output in 0–1000, which the progress bars rely on. NaN
                    ' fails both comparisons and passes through unchanged.
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                rawValue = value
                ' The raw output is written as a Double, not rounded like the band outputs.
                Slots.WriteSlot(RawSlot, rawValue)

            End If

            ' import data Poor Signal
            If (tgp.ParsedData(i).ContainsKey("PoorSignal") = True) Then

                ' Poor signal value
                sigVal = tgp.ParsedData(i)("PoorSignal")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxSignalOffset.NumericValue + (sigVal * TextBoxSignalGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                signalValue = value
                Slots.WriteSlot(SignalSlot, signalValue)

            End If

            ' Import Data Attention
            If (tgp.ParsedData(i).ContainsKey("Attention") = True) Then

                ' Attention
                attVal = tgp.ParsedData(i)("Attention")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxAttentionOffset.NumericValue + (attVal * TextBoxAttentionGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                attentionValue = value
                Slots.WriteSlot(AttentionSlot, attentionValue)

            End If

            ' Import Data Meditation
            If (tgp.ParsedData(i).ContainsKey("Meditation") = True) Then

                ' Meditation
                medVal = tgp.ParsedData(i)("Meditation")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxMeditationOffset.NumericValue + (medVal * TextBoxMeditationGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                meditationValue = value
                Slots.WriteSlot(MeditationSlot, meditationValue)

            End If

            ' Import data foucs
            focVal = (attVal + medVal) / 2

            ' Compute Ouput with offsettext and gaintext
            value = TextBoxFocusOffset.NumericValue + (focVal * TextBoxFocusGain.NumericValue)

            ' limit output to 1000
            If (value > 1000) Then
                value = 1000
            End If

            ' limit output to 0
            If (value < 0) Then
                value = 0
            End If

            ' Compute Value Out and output it
            focusValue = value
            ' Focus is computed and written on every parsed row, even rows without Attention or
            ' Meditation keys, so it reuses the last stored values.
            Slots.WriteSlot(FocusSlot, focusValue)

            ' Import Data EEG

            ' Import data EEG Power Delta
            If (tgp.ParsedData(i).ContainsKey("EegPowerDelta") = True) Then

                ' Delta
                deltaVal = tgp.ParsedData(i)("EegPowerDelta")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxDeltaOffset.NumericValue + (deltaVal * TextBoxDeltaGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                deltaValue = CInt(value)
                ' The band outputs were rounded by CInt before storing, so their slots get whole
                ' numbers. CInt rounds halves to even: 2.5 becomes 2 and 3.5 becomes 4. Raw,
                ' signal, attention, meditation and focus keep fractions.
                Slots.WriteSlot(DeltaSlot, deltaValue)
            End If

            ' import data EEG power Theta
            If (tgp.ParsedData(i).ContainsKey("EegPowerTheta") = True) Then

                ' Theta
                thetaVal = tgp.ParsedData(i)("EegPowerTheta")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxThetaOffset.NumericValue + (thetaVal * TextBoxThetaGain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                thetaValue = CInt(value)
                Slots.WriteSlot(ThetaSlot, thetaValue)
            End If

            ' import data EEG power Alpha1
            If (tgp.ParsedData(i).ContainsKey("EegPowerAlpha1") = True) Then

                ' Alpha 1
                alpha1Val = tgp.ParsedData(i)("EegPowerAlpha1")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxAlpha1Offset.NumericValue + (alpha1Val * TextBoxAlpha1Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                alpha1Value = CInt(value)
                Slots.WriteSlot(Alpha1Slot, alpha1Value)
            End If

            ' import data EEg power Alpha 2
            If (tgp.ParsedData(i).ContainsKey("EegPowerAlpha2") = True) Then

                ' Alpha 2
                alpha2Val = tgp.ParsedData(i)("EegPowerAlpha2")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxAlpha2Offset.NumericValue + (alpha2Val * TextBoxAlpha2Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                alpha2Value = CInt(value)

                Slots.WriteSlot(Alpha2Slot, alpha2Value)
            End If

            ' import data EEG Power Beta 1
            If (tgp.ParsedData(i).ContainsKey("EegPowerBeta1") = True) Then

                ' Beta 1
                beta1Val = tgp.ParsedData(i)("EegPowerBeta1")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxBeta1Offset.NumericValue + (beta1Val * TextBoxBeta1Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                beta1Value = CInt(value)

                ' This slot index is read from the text box at write time, so it follows edits at
                ' once. It does not wait for UpdateSlots like the fields used by the other
                ' channels.
                Slots.WriteSlot(TextBoxBeta1Slot.NumericValueInteger, beta1Value)
            End If

            ' import data EEG Power beta2
            If (tgp.ParsedData(i).ContainsKey("EegPowerBeta2") = True) Then

                ' Beta 2
                beta2Val = tgp.ParsedData(i)("EegPowerBeta2")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxBeta2Offset.NumericValue + (beta2Val * TextBoxBeta2Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                beta2Value = CInt(value)

                ' As with Beta 1, the slot index comes straight from the text box on every write,
                ' not from Beta2Slot.
                Slots.WriteSlot(TextBoxBeta2Slot.NumericValueInteger, beta2Value)
            End If

            ' import data EEG Power Gamma 1
            If (tgp.ParsedData(i).ContainsKey("EegPowerGamma1") = True) Then

                ' Gamma 1
                gamma1Val = tgp.ParsedData(i)("EegPowerGamma1")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxGamma1Offset.NumericValue + (gamma1Val * TextBoxGamma1Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                gamma1Value = CInt(value)

                Slots.WriteSlot(Gamma1Slot, gamma1Value)
            End If

            ' import data EEG Power Gamma 2
            If (tgp.ParsedData(i).ContainsKey("EegPowerGamma2") = True) Then

                ' Gamma 2
                gamma2Val = tgp.ParsedData(i)("EegPowerGamma2")

                ' Compute Ouput with offsettext and gaintext
                value = TextBoxGamma2Offset.NumericValue + (gamma2Val * TextBoxGamma2Gain.NumericValue)

                ' limit output to 1000
                If (value > 1000) Then
                    value = 1000
                End If

                ' limit output to 0
                If (value < 0) Then
                    value = 0
                End If

                ' Compute Value Out and output it
                gamma2Value = CInt(value)

                Slots.WriteSlot(Gamma2Slot, gamma2Value)
            End If

        Next


    End Sub


    ''' <summary>
    ''' Draws checked CheckOnClick buttons with a vertical gold-to-near-white gradient and an orange
    ''' border. All other buttons use the default look.
    ''' </summary>
    Class ToolStripButtonRenderer
        Inherits ToolStripProfessionalRenderer
        Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
            ' Assumes every item rendered here is a ToolStripButton. CType throws for other item
            ' types, so the Nothing test does not filter them.
            Dim button As ToolStripButton = CType(e.Item, ToolStripButton)
            If button IsNot Nothing AndAlso button.CheckOnClick AndAlso button.Checked Then
                ' Width and height are reduced by one so that DrawRectangle's outline stays inside
                ' the item.
                Dim bounds As New Rectangle(0, 0, e.Item.Width - 1, e.Item.Height - 1)
                Dim brush As New LinearGradientBrush(bounds, Color.Gold, Color.FromArgb(250, 250, 250), LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(brush, bounds)
                e.Graphics.DrawRectangle(Pens.Orange, bounds)
                brush.Dispose()
            Else
                MyBase.OnRenderButtonBackground(e)
            End If
        End Sub
    End Class

End Class
