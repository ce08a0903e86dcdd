' Sets up and tears down the main window and routes its user events. Loading sets the title, reads
' INI settings, applies locales, starts the connection and installs the toolbar renderer, then
' sets EventsAreEnabled and shows the form fully opaque. Closing hands off to CloseAllAndExit, and
' the two toolbar buttons start and stop the connection directly.
Option Strict On
Option Explicit On
Option Infer Off

Imports NeuroSky.ThinkGear

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form1_Load"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = AppTitleAndVersion("")

        Load_INI("")

        SetLocales()

        StartConnection()

        ToolStrip1.Renderer = New ToolStripButtonRenderer

        ' Set only after settings and the connection are in place, so handlers guarded by this
        ' flag do nothing while the form is still being built.
        EventsAreEnabled = True

        Me.Refresh()
        Me.Opacity = 1.0

    End Sub

#End Region

#Region "Form1_FormClosing"

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseAllAndExit()
    End Sub


    Private Sub Form_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Moves that happen during loading, before the flag is set, are left unclamped.
        If Not EventsAreEnabled Then Exit Sub
        LimitFormPosition(Me)
    End Sub


    Private Sub MenuStrip1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MenuStrip1.Paint
        Dim rect As New Rectangle(0, 0, MenuStrip1.Width, MenuStrip1.Height)
        ' The brush spans the whole strip, so the gray fades left to right across its full width.
        Dim br As New Drawing2D.LinearGradientBrush(rect, Color.FromArgb(230, 230, 230), Color.FromArgb(200, 200, 200), Drawing2D.LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(br, rect)
        ' A new brush is created on every paint, so it is disposed here each time.
        br.Dispose()
    End Sub

    Private Sub ToolStrip1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles ToolStrip1.Paint
        Dim rect As New Rectangle(0, 0, ToolStrip1.Width, ToolStrip1.Height)
        Dim br As New Drawing2D.LinearGradientBrush(rect, Color.White, Color.FromArgb(200, 200, 200), Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(br, rect)
        br.Dispose()
    End Sub


    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Const WM_PARENTNOTIFY As Int32 = &H210
        ' WM_PARENTNOTIFY reaches the form when a child control is clicked, so an unfocused form
        ' activates itself before normal handling goes on.
        If m.Msg = WM_PARENTNOTIFY AndAlso Not Me.Focused Then Activate()
        MyBase.WndProc(m)
    End Sub

    Private Sub Button_StartConnection_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button_StartConnection.ClickButtonArea
        StartConnection()
    End Sub

    Private Sub Button_StopConnection_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button_StopConnection.ClickButtonArea
        StopConnection()
    End Sub

    Private Sub SlotTextBoxes_TextChanged(sender As Object, e As EventArgs) Handles _
        TextBoxSignalSlot.TextChanged, _
        TextBoxRawSlot.TextChanged, _
        TextBoxDeltaSlot.TextChanged, _
        TextBoxFocusSlot.TextChanged, _
        TextBoxMeditationSlot.TextChanged, _
        TextBoxAttentionSlot.TextChanged, _
        TextBoxGamma2Slot.TextChanged, _
        TextBoxGamma1Slot.TextChanged, _
        TextBoxBeta2Slot.TextChanged, _
        TextBoxBeta1Slot.TextChanged, _
        TextBoxAlpha2Slot.TextChanged, _
        TextBoxAlpha1Slot.TextChanged, _
        TextBoxThetaSlot.TextChanged

        ' All thirteen slot boxes share this handler, so editing any one of them refreshes every
        ' slot at once.
        UpdateSlots()

    End Sub

#End Region

End Class
