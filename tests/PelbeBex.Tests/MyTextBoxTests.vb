''' <summary>
''' Checks the numeric text box on the shared form. It covers reading comma or point decimals,
''' clamping to each box's limits and rounding to its step on assignment. It also covers stepping by
''' arrow keys or vertical drags, which read-only boxes ignore. Each test puts the values it changed
''' back at the end, since later tests read the same boxes.
''' </summary>
Public Class MyTextBoxTests
    <Fact>
    Public Sub NumericValue_ReadsCommaOrPoint_HoldsTheLimits_AndReadsNoNumberAsZero()
        OnUI(Sub(f)
                 Dim gain As MyTextBox = f.TextBoxAttentionGain
                 gain.Text = "0,5" : Assert.Equal(0.5, gain.NumericValue)
                 gain.Text = "2.5" : Assert.Equal(2.5, gain.NumericValue)
                 ' Gain boxes hold 0.1 to 9999, so zero, text that is no number and the
                 ' overflowing 1e999 all come out as 0.1; the offset box reads no number as 0.
                 gain.Text = "0" : Assert.Equal(0.1, gain.NumericValue)
                 gain.Text = "100000" : Assert.Equal(9999, gain.NumericValue)
                 gain.Text = "abc" : Assert.Equal(0.1, gain.NumericValue)
                 gain.Text = "1e999" : Assert.Equal(0.1, gain.NumericValue)
                 Dim offset As MyTextBox = f.TextBoxAttentionOffset
                 offset.Text = "x" : Assert.Equal(0, offset.NumericValue)
                 offset.Text = "-7" : Assert.Equal(-7, offset.NumericValue)
                 offset.Text = "0"
                 gain.NumericValue = 1
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingNumericValue_RoundsToTheStep_AndFormatsWithoutTrailingZeros()
        OnUI(Sub(f)
                 Dim gain As MyTextBox = f.TextBoxMeditationGain
                 ' Assigning rounds to the 0.1 step, turning 1.26 into 1.3, and writes no trailing
                 ' zeros, so 2 shows as 2.
                 gain.NumericValue = 1.26 : Assert.Equal("1.3", gain.Text)
                 gain.NumericValue = 2 : Assert.Equal("2", gain.Text)
                 gain.NumericValue = 0 : Assert.Equal("0.1", gain.Text)
                 Dim slot As MyTextBox = f.TextBoxMeditationSlot
                 ' Slot boxes take whole numbers from -1 to 999.
                 slot.NumericValueInteger = 5000 : Assert.Equal("999", slot.Text)
                 slot.NumericValueInteger = -9 : Assert.Equal("-1", slot.Text)
                 slot.Text = "130"
                 gain.NumericValue = 1
             End Sub)
    End Sub

    <Fact>
    Public Sub ArrowKeysAndDragging_StepTheValue_ExceptInReadOnlyBoxes()
        Dim gain As MyTextBox = Form.TextBoxSignalGain
        OnUI(Sub(f) gain.NumericValue = 1)
        ' Raise finds OnKeyDown by reflection on Control, and virtual dispatch still reaches the
        ' box's own override. Up adds one 0.1 step, taking 1 to 1.1, and two presses of Down then
        ' give 0.9.
        Raise(gain, "OnKeyDown", New KeyEventArgs(Keys.Up))
        Assert.Equal("1.1", OnUI(Function(f) gain.Text))
        Raise(gain, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Raise(gain, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Assert.Equal("0.9", OnUI(Function(f) gain.Text))

        Dim slot As MyTextBox = Form.TextBoxSignalSlot
        ' The signal slot starts at 110, the value restored at the end, so one Up gives 111.
        Raise(slot, "OnKeyDown", New KeyEventArgs(Keys.Up))
        Assert.Equal("111", OnUI(Function(f) slot.Text))
        ' Pressing at y 20 and moving to y 10 drags up ten pixels, which adds two steps here: 111
        ' becomes 113.
        Raise(slot, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 20, 0))
        Raise(slot, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 10, 0))
        Assert.Equal("113", OnUI(Function(f) slot.Text))

        Dim out As MyTextBox = Form.TextBoxSignalOut
        Dim shown As String = OnUI(Function(f) out.Text)
        ' The out box is read-only, so keys and drags must leave its text as it was.
        Raise(out, "OnKeyDown", New KeyEventArgs(Keys.Up))
        Raise(out, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 20, 0))
        Raise(out, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 0, 0))
        Assert.Equal(shown, OnUI(Function(f) out.Text))
        OnUI(Sub(f)
                 slot.Text = "110"
                 gain.NumericValue = 1
             End Sub)
    End Sub
End Class
