' Declares the main window of a Windows Forms program built on the NeuroSky ThinkGear library,
' together with the per-channel state that the form's logic works on. The channels are raw,
' signal, attention, meditation, focus, delta, theta, alpha1, alpha2, beta1, beta2, gamma1 and
' gamma2. Each channel has a label, a progress bar and a value text box, plus one text box each
' for gain, offset, out and slot. Each channel also has two Double fields and one Integer slot
' field. The connection state lives in the state string, the connected flag and a ThinkGear
' Connector instance, and Dispose releases the designer's component container when the form is
' closed.
Imports NeuroSky.ThinkGear

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before any control field is touched, because every WithEvents
    ''' control field starts as Nothing. Field initializers such as flagConnected and conn1 run
    ''' before this body, right after the implicit base constructor call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's Dispose run even if disposing the component
        ' container throws, so the window handle and child controls are still released.
        Try
            ' When disposing is False the call comes from finalization, so managed members are not
            ' touched. The Nothing check covers a form whose designer never created a container
            ' because no component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form apply the same managed/unmanaged split
            ' to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Timer1 and Timer2 are declared WithEvents, so a Tick handler with a Handles clause on either
    ''' timer is attached as soon as the field is assigned.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Label_SystemState and TextBoxState are separate from the thirteen channel rows.
    ''' </summary>
    Friend WithEvents Label_SystemState As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox_ConnectionControls and GroupBox_DataManager are container controls, so the control
    ''' positions inside them are relative to the group box and not to the form.
    ''' </summary>
    Friend WithEvents GroupBox_ConnectionControls As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The menu items below form a tree under MenuStrip1 (File, Language, Help, About), and the
    ''' separators only split groups visually inside their parent menu.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_LoadConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveConfigurationAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_SaveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Six language items sit side by side under Menu_Language, and their Click handlers are
    ''' attached through WithEvents like every other control here.
    ''' </summary>
    Friend WithEvents Menu_Language_English As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Italian As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Francais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Espanol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Deutsch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Japanese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_ProgramHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Help_OpenProgramFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' The toolbar's save-image button sits next to Menu_File_SaveImage, so both are separate event
    ''' sources for the same command name.
    ''' </summary>
    Friend WithEvents ToolStripButton_SaveImage As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The channel labels and the numbered labels that follow are display-only unless a handler is
    ''' attached to them; the numbered names give no hint of the text they show.
    ''' </summary>
    Friend WithEvents Label_Raw As System.Windows.Forms.Label
    Friend WithEvents Label_Signal As System.Windows.Forms.Label
    Friend WithEvents Label_Attention As System.Windows.Forms.Label
    Friend WithEvents Label_Meditation As System.Windows.Forms.Label
    Friend WithEvents Label_Delta As System.Windows.Forms.Label
    Friend WithEvents Label_Theta As System.Windows.Forms.Label
    Friend WithEvents Label_Alpha1 As System.Windows.Forms.Label
    Friend WithEvents Label_Alpha2 As System.Windows.Forms.Label
    Friend WithEvents Label_Beta1 As System.Windows.Forms.Label
    Friend WithEvents Label_Beta2 As System.Windows.Forms.Label
    Friend WithEvents Label_Gamma1 As System.Windows.Forms.Label
    Friend WithEvents Label_Gamma2 As System.Windows.Forms.Label
    Friend WithEvents Label_Gain As System.Windows.Forms.Label
    Friend WithEvents Label_OutData As System.Windows.Forms.Label
    Friend WithEvents Label_OutSlot As System.Windows.Forms.Label
    Friend WithEvents Label_ReceivedData As System.Windows.Forms.Label
    Friend WithEvents Label_Focus As System.Windows.Forms.Label
    Friend WithEvents Label_Offset As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on, each of the thirteen channels repeats across five text box sets (value, gain,
    ''' offset, out, slot) and one progress bar set. Adding or renaming a channel means touching
    ''' every set, plus the matching Double and Integer fields.
    ''' </summary>
    Friend WithEvents TextBoxraw As PelbeBex.MyTextBox
    Friend WithEvents GroupBox_DataManager As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSignal As PelbeBex.MyTextBox
    Friend WithEvents TextBoxMeditation As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAttention As PelbeBex.MyTextBox
    Friend WithEvents TextBoxDelta As PelbeBex.MyTextBox
    Friend WithEvents TextBoxFocus As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha2 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha1 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxTheta As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma2 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma1 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta2 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta1 As PelbeBex.MyTextBox
    Friend WithEvents TextBoxState As PelbeBex.MyTextBox
    ''' <summary>
    ''' The gain text boxes mirror the value text boxes one-for-one, but they are declared in a
    ''' different order, so match them by channel name rather than by position.
    ''' </summary>
    Friend WithEvents TextBoxRawGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxMeditationGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAttentionGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxSignalGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxFocusGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxDeltaGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma2Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma1Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta2Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta1Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha2Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha1Gain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxThetaGain As PelbeBex.MyTextBox
    Friend WithEvents TextBoxSignalOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxRawOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxFocusOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxMeditationOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAttentionOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha2Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha1Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxThetaOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxDeltaOffset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma2Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma1Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta2Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta1Offset As PelbeBex.MyTextBox
    Friend WithEvents TextBoxRawOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma2Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma1Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta2Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta1Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha2Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha1Out As PelbeBex.MyTextBox
    Friend WithEvents TextBoxThetaOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxDeltaOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxFocusOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxMeditationOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAttentionOut As PelbeBex.MyTextBox
    Friend WithEvents TextBoxSignalOut As PelbeBex.MyTextBox
    ''' <summary>
    ''' The slot text boxes pair with the Integer slot fields further down, one per channel.
    ''' </summary>
    Friend WithEvents TextBoxSignalSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxRawSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxDeltaSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxFocusSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxMeditationSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAttentionSlot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma2Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxGamma1Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta2Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxBeta1Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha2Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxAlpha1Slot As PelbeBex.MyTextBox
    Friend WithEvents TextBoxThetaSlot As PelbeBex.MyTextBox
    ''' <summary>
    ''' Each progress bar is a WinForms ProgressBar, which raises an exception if Value is set
    ''' outside its Minimum..Maximum range. Any value shown on one must be clamped to that range
    ''' first.
    ''' </summary>
    Friend WithEvents ProgressBarAlpha2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarBeta1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarBeta2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarGamma1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarGamma2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarAlpha1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarTheta As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarDelta As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarFocus As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarMeditation As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarSignal As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarRaw As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBarAttention As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' The start and stop connection buttons are of the same custom button type and are both
    ''' declared WithEvents for Click handling.
    ''' </summary>
    Friend WithEvents Button_StopConnection As PelbeBex.MyButton
    Friend WithEvents Button_StartConnection As PelbeBex.MyButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    '**** Variables ****
    Dim stateString As String
    ''' <summary>
    ''' The flag starts False at construction, so any code reading it before a connection is made
    ''' sees the form as disconnected.
    ''' </summary>
    Dim flagConnected As Boolean = False

    '**** Double Variables ****
    Dim rawVal As Double
    ''' <summary>
    ''' The *Val Doubles, like every Double field here, start at 0 until they are assigned.
    ''' </summary>
    Dim sigVal As Double
    Dim attVal As Double
    Dim medVal As Double
    Dim focVal As Double

    Dim deltaVal As Double
    Dim thetaVal As Double
    Dim alpha1Val As Double
    Dim alpha2Val As Double
    Dim beta1Val As Double
    Dim beta2Val As Double
    Dim gamma1Val As Double
    Dim gamma2Val As Double

    ''' <summary>
    ''' A second set of Doubles runs parallel to the *Val set, with one per channel under a longer
    ''' name. The two sets are separate fields and are not kept in step by anything declared here.
    ''' </summary>
    Dim rawValue As Double
    Dim signalValue As Double
    Dim attentionValue As Double
    Dim meditationValue As Double
    Dim focusValue As Double

    Dim deltaValue As Double
    Dim thetaValue As Double
    Dim alpha1Value As Double
    Dim alpha2Value As Double
    Dim beta1Value As Double
    Dim beta2Value As Double
    Dim gamma1Value As Double
    Dim gamma2Value As Double

    '**** Integer Variables ****
    Dim RawSlot As Integer
    ''' <summary>
    ''' The slot Integers start at 0 like any Integer field, so a channel whose slot is never
    ''' assigned reads as slot 0.
    ''' </summary>
    Dim SignalSlot As Integer
    Dim AttentionSlot As Integer
    Dim MeditationSlot As Integer
    Dim FocusSlot As Integer

    Dim DeltaSlot As Integer
    Dim ThetaSlot As Integer
    Dim Alpha1Slot As Integer
    Dim Alpha2Slot As Integer
    Dim Beta1Slot As Integer
    Dim Beta2Slot As Integer
    Dim Gamma1Slot As Integer
    Dim Gamma2Slot As Integer

    ''' <summary>
    ''' The Connector is created by the field initializer, which runs before InitializeComponent.
    ''' Because it is declared WithEvents, any handler with a Handles conn1 clause is attached at
    ''' that point, before any control exists.
    ''' </summary>
    Private WithEvents conn1 As New NeuroSky.ThinkGear.Connector
End Class
