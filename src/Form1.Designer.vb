Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DesignerRectTracker1 As DesignerRectTracker = New DesignerRectTracker
        Dim ColorBlend1 As cBlendItems = New cBlendItems
        Dim ColorBlend2 As cBlendItems = New cBlendItems
        Dim DesignerRectTracker2 As DesignerRectTracker = New DesignerRectTracker
        Dim DesignerRectTracker3 As DesignerRectTracker = New DesignerRectTracker
        Dim ColorBlend3 As cBlendItems = New cBlendItems
        Dim ColorBlend4 As cBlendItems = New cBlendItems
        Dim DesignerRectTracker4 As DesignerRectTracker = New DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_SystemState = New System.Windows.Forms.Label
        Me.GroupBox_ConnectionControls = New System.Windows.Forms.GroupBox
        Me.Button_StartConnection = New PelbeBex.MyButton
        Me.Button_StopConnection = New PelbeBex.MyButton
        Me.TextBoxState = New PelbeBex.MyTextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label_ReceivedData = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_LoadConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SaveConfigurationAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_SaveImage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_English = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Italian = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Francais = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Espanol = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Deutsch = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Language_Japanese = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Help_OpenProgramFolder = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton_SaveImage = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Label_Raw = New System.Windows.Forms.Label
        Me.Label_Signal = New System.Windows.Forms.Label
        Me.Label_Attention = New System.Windows.Forms.Label
        Me.Label_Meditation = New System.Windows.Forms.Label
        Me.Label_Delta = New System.Windows.Forms.Label
        Me.Label_Theta = New System.Windows.Forms.Label
        Me.Label_Alpha1 = New System.Windows.Forms.Label
        Me.Label_Alpha2 = New System.Windows.Forms.Label
        Me.Label_Beta1 = New System.Windows.Forms.Label
        Me.Label_Beta2 = New System.Windows.Forms.Label
        Me.Label_Gamma1 = New System.Windows.Forms.Label
        Me.Label_Gamma2 = New System.Windows.Forms.Label
        Me.Label_Gain = New System.Windows.Forms.Label
        Me.Label_OutData = New System.Windows.Forms.Label
        Me.Label_OutSlot = New System.Windows.Forms.Label
        Me.Label_Focus = New System.Windows.Forms.Label
        Me.Label_Offset = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox_DataManager = New System.Windows.Forms.GroupBox
        Me.TextBoxGamma2Slot = New PelbeBex.MyTextBox
        Me.TextBoxGamma1Slot = New PelbeBex.MyTextBox
        Me.TextBoxBeta2Slot = New PelbeBex.MyTextBox
        Me.TextBoxBeta1Slot = New PelbeBex.MyTextBox
        Me.TextBoxAlpha2Slot = New PelbeBex.MyTextBox
        Me.TextBoxAlpha1Slot = New PelbeBex.MyTextBox
        Me.TextBoxThetaSlot = New PelbeBex.MyTextBox
        Me.TextBoxDeltaSlot = New PelbeBex.MyTextBox
        Me.TextBoxFocusSlot = New PelbeBex.MyTextBox
        Me.TextBoxMeditationSlot = New PelbeBex.MyTextBox
        Me.TextBoxAttentionSlot = New PelbeBex.MyTextBox
        Me.TextBoxSignalSlot = New PelbeBex.MyTextBox
        Me.TextBoxRawSlot = New PelbeBex.MyTextBox
        Me.TextBoxGamma2Out = New PelbeBex.MyTextBox
        Me.TextBoxGamma1Out = New PelbeBex.MyTextBox
        Me.TextBoxBeta2Out = New PelbeBex.MyTextBox
        Me.TextBoxBeta1Out = New PelbeBex.MyTextBox
        Me.TextBoxAlpha2Out = New PelbeBex.MyTextBox
        Me.TextBoxAlpha1Out = New PelbeBex.MyTextBox
        Me.TextBoxThetaOut = New PelbeBex.MyTextBox
        Me.TextBoxDeltaOut = New PelbeBex.MyTextBox
        Me.TextBoxFocusOut = New PelbeBex.MyTextBox
        Me.TextBoxMeditationOut = New PelbeBex.MyTextBox
        Me.TextBoxAttentionOut = New PelbeBex.MyTextBox
        Me.TextBoxSignalOut = New PelbeBex.MyTextBox
        Me.TextBoxRawOut = New PelbeBex.MyTextBox
        Me.TextBoxGamma2Offset = New PelbeBex.MyTextBox
        Me.TextBoxGamma1Offset = New PelbeBex.MyTextBox
        Me.TextBoxBeta2Offset = New PelbeBex.MyTextBox
        Me.TextBoxBeta1Offset = New PelbeBex.MyTextBox
        Me.TextBoxAlpha2Offset = New PelbeBex.MyTextBox
        Me.TextBoxAlpha1Offset = New PelbeBex.MyTextBox
        Me.TextBoxThetaOffset = New PelbeBex.MyTextBox
        Me.TextBoxDeltaOffset = New PelbeBex.MyTextBox
        Me.TextBoxFocusOffset = New PelbeBex.MyTextBox
        Me.TextBoxMeditationOffset = New PelbeBex.MyTextBox
        Me.TextBoxAttentionOffset = New PelbeBex.MyTextBox
        Me.TextBoxSignalOffset = New PelbeBex.MyTextBox
        Me.TextBoxRawOffset = New PelbeBex.MyTextBox
        Me.TextBoxGamma2Gain = New PelbeBex.MyTextBox
        Me.TextBoxGamma1Gain = New PelbeBex.MyTextBox
        Me.TextBoxBeta2Gain = New PelbeBex.MyTextBox
        Me.TextBoxBeta1Gain = New PelbeBex.MyTextBox
        Me.TextBoxAlpha2Gain = New PelbeBex.MyTextBox
        Me.TextBoxAlpha1Gain = New PelbeBex.MyTextBox
        Me.TextBoxThetaGain = New PelbeBex.MyTextBox
        Me.TextBoxDeltaGain = New PelbeBex.MyTextBox
        Me.TextBoxFocusGain = New PelbeBex.MyTextBox
        Me.TextBoxMeditationGain = New PelbeBex.MyTextBox
        Me.TextBoxAttentionGain = New PelbeBex.MyTextBox
        Me.TextBoxSignalGain = New PelbeBex.MyTextBox
        Me.TextBoxRawGain = New PelbeBex.MyTextBox
        Me.TextBoxGamma2 = New PelbeBex.MyTextBox
        Me.TextBoxGamma1 = New PelbeBex.MyTextBox
        Me.TextBoxBeta2 = New PelbeBex.MyTextBox
        Me.TextBoxBeta1 = New PelbeBex.MyTextBox
        Me.TextBoxAlpha2 = New PelbeBex.MyTextBox
        Me.TextBoxAlpha1 = New PelbeBex.MyTextBox
        Me.TextBoxTheta = New PelbeBex.MyTextBox
        Me.TextBoxDelta = New PelbeBex.MyTextBox
        Me.TextBoxFocus = New PelbeBex.MyTextBox
        Me.TextBoxMeditation = New PelbeBex.MyTextBox
        Me.TextBoxAttention = New PelbeBex.MyTextBox
        Me.TextBoxSignal = New PelbeBex.MyTextBox
        Me.TextBoxraw = New PelbeBex.MyTextBox
        Me.ProgressBarAlpha2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarBeta1 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarBeta2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarGamma1 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarGamma2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarAlpha1 = New System.Windows.Forms.ProgressBar
        Me.ProgressBarTheta = New System.Windows.Forms.ProgressBar
        Me.ProgressBarDelta = New System.Windows.Forms.ProgressBar
        Me.ProgressBarFocus = New System.Windows.Forms.ProgressBar
        Me.ProgressBarMeditation = New System.Windows.Forms.ProgressBar
        Me.ProgressBarSignal = New System.Windows.Forms.ProgressBar
        Me.ProgressBarRaw = New System.Windows.Forms.ProgressBar
        Me.ProgressBarAttention = New System.Windows.Forms.ProgressBar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_ConnectionControls.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox_DataManager.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_SystemState
        '
        Me.Label_SystemState.AutoSize = True
        Me.Label_SystemState.Location = New System.Drawing.Point(69, 27)
        Me.Label_SystemState.Name = "Label_SystemState"
        Me.Label_SystemState.Size = New System.Drawing.Size(67, 13)
        Me.Label_SystemState.TabIndex = 25
        Me.Label_SystemState.Text = "System state"
        '
        'GroupBox_ConnectionControls
        '
        Me.GroupBox_ConnectionControls.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_ConnectionControls.Controls.Add(Me.Button_StartConnection)
        Me.GroupBox_ConnectionControls.Controls.Add(Me.Button_StopConnection)
        Me.GroupBox_ConnectionControls.Controls.Add(Me.TextBoxState)
        Me.GroupBox_ConnectionControls.Controls.Add(Me.Label_SystemState)
        Me.GroupBox_ConnectionControls.Location = New System.Drawing.Point(9, 57)
        Me.GroupBox_ConnectionControls.Name = "GroupBox_ConnectionControls"
        Me.GroupBox_ConnectionControls.Size = New System.Drawing.Size(488, 70)
        Me.GroupBox_ConnectionControls.TabIndex = 76
        Me.GroupBox_ConnectionControls.TabStop = False
        Me.GroupBox_ConnectionControls.Text = "Connection control panel"
        '
        'Button_StartConnection
        '
        Me.Button_StartConnection.BorderColor = System.Drawing.Color.DimGray
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button_StartConnection.CenterPtTracker = DesignerRectTracker1
        ColorBlend1.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend1.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.Button_StartConnection.ColorFillBlend = ColorBlend1
        ColorBlend2.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend2.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.Button_StartConnection.ColorFillBlendChecked = ColorBlend2
        Me.Button_StartConnection.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.Button_StartConnection.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.Button_StartConnection.Corners.All = CType(6, Short)
        Me.Button_StartConnection.Corners.LowerLeft = CType(6, Short)
        Me.Button_StartConnection.Corners.LowerRight = CType(6, Short)
        Me.Button_StartConnection.Corners.UpperLeft = CType(6, Short)
        Me.Button_StartConnection.Corners.UpperRight = CType(6, Short)
        Me.Button_StartConnection.DimFactorGray = -10
        Me.Button_StartConnection.DimFactorOver = 30
        Me.Button_StartConnection.Enabled = False
        Me.Button_StartConnection.FillType = PelbeBex.MyButton.eFillType.LinearVertical
        Me.Button_StartConnection.FillTypeChecked = PelbeBex.MyButton.eFillType.LinearVertical
        Me.Button_StartConnection.FocalPoints.CenterPtX = 0.2727273!
        Me.Button_StartConnection.FocalPoints.CenterPtY = 0.5!
        Me.Button_StartConnection.FocalPoints.FocusPtX = 0.0!
        Me.Button_StartConnection.FocalPoints.FocusPtY = 0.0!
        Me.Button_StartConnection.FocalPointsChecked.CenterPtX = 0.5!
        Me.Button_StartConnection.FocalPointsChecked.CenterPtY = 0.5!
        Me.Button_StartConnection.FocalPointsChecked.FocusPtX = 0.0!
        Me.Button_StartConnection.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button_StartConnection.FocusPtTracker = DesignerRectTracker2
        Me.Button_StartConnection.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_StartConnection.Image = Nothing
        Me.Button_StartConnection.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StartConnection.ImageIndex = 0
        Me.Button_StartConnection.ImageSize = New System.Drawing.Size(16, 16)
        Me.Button_StartConnection.Location = New System.Drawing.Point(222, 35)
        Me.Button_StartConnection.Name = "Button_StartConnection"
        Me.Button_StartConnection.Shape = PelbeBex.MyButton.eShape.Rectangle
        Me.Button_StartConnection.SideImage = Nothing
        Me.Button_StartConnection.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StartConnection.SideImageSize = New System.Drawing.Size(32, 32)
        Me.Button_StartConnection.Size = New System.Drawing.Size(122, 25)
        Me.Button_StartConnection.TabIndex = 157
        Me.Button_StartConnection.Text = "Start Connection"
        Me.Button_StartConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StartConnection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_StartConnection.TextMargin = New System.Windows.Forms.Padding(0)
        Me.Button_StartConnection.TextShadow = System.Drawing.Color.Transparent
        '
        'Button_StopConnection
        '
        Me.Button_StopConnection.BorderColor = System.Drawing.Color.DimGray
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button_StopConnection.CenterPtTracker = DesignerRectTracker3
        ColorBlend3.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend3.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.Button_StopConnection.ColorFillBlend = ColorBlend3
        ColorBlend4.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend4.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.Button_StopConnection.ColorFillBlendChecked = ColorBlend4
        Me.Button_StopConnection.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.Button_StopConnection.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.Button_StopConnection.Corners.All = CType(6, Short)
        Me.Button_StopConnection.Corners.LowerLeft = CType(6, Short)
        Me.Button_StopConnection.Corners.LowerRight = CType(6, Short)
        Me.Button_StopConnection.Corners.UpperLeft = CType(6, Short)
        Me.Button_StopConnection.Corners.UpperRight = CType(6, Short)
        Me.Button_StopConnection.DimFactorGray = -10
        Me.Button_StopConnection.DimFactorOver = 30
        Me.Button_StopConnection.FillType = PelbeBex.MyButton.eFillType.LinearVertical
        Me.Button_StopConnection.FillTypeChecked = PelbeBex.MyButton.eFillType.LinearVertical
        Me.Button_StopConnection.FocalPoints.CenterPtX = 0.2727273!
        Me.Button_StopConnection.FocalPoints.CenterPtY = 0.5!
        Me.Button_StopConnection.FocalPoints.FocusPtX = 0.0!
        Me.Button_StopConnection.FocalPoints.FocusPtY = 0.0!
        Me.Button_StopConnection.FocalPointsChecked.CenterPtX = 0.5!
        Me.Button_StopConnection.FocalPointsChecked.CenterPtY = 0.5!
        Me.Button_StopConnection.FocalPointsChecked.FocusPtX = 0.0!
        Me.Button_StopConnection.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.Button_StopConnection.FocusPtTracker = DesignerRectTracker4
        Me.Button_StopConnection.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_StopConnection.Image = Nothing
        Me.Button_StopConnection.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StopConnection.ImageIndex = 0
        Me.Button_StopConnection.ImageSize = New System.Drawing.Size(16, 16)
        Me.Button_StopConnection.Location = New System.Drawing.Point(355, 35)
        Me.Button_StopConnection.Name = "Button_StopConnection"
        Me.Button_StopConnection.Shape = PelbeBex.MyButton.eShape.Rectangle
        Me.Button_StopConnection.SideImage = Nothing
        Me.Button_StopConnection.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StopConnection.SideImageSize = New System.Drawing.Size(32, 32)
        Me.Button_StopConnection.Size = New System.Drawing.Size(122, 25)
        Me.Button_StopConnection.TabIndex = 156
        Me.Button_StopConnection.Text = "Stop Connection"
        Me.Button_StopConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_StopConnection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_StopConnection.TextMargin = New System.Windows.Forms.Padding(0)
        Me.Button_StopConnection.TextShadow = System.Drawing.Color.Transparent
        '
        'TextBoxState
        '
        Me.TextBoxState.ArrowsIncrement = 0
        Me.TextBoxState.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxState.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxState.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxState.ForeColor = System.Drawing.Color.Black
        Me.TextBoxState.Increment = 0
        Me.TextBoxState.Location = New System.Drawing.Point(11, 43)
        Me.TextBoxState.MaxValue = 0
        Me.TextBoxState.MinValue = 0
        Me.TextBoxState.Name = "TextBoxState"
        Me.TextBoxState.NumericValue = 0
        Me.TextBoxState.ReadOnly = True
        Me.TextBoxState.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxState.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxState.RoundingStep = 0
        Me.TextBoxState.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxState.Size = New System.Drawing.Size(195, 15)
        Me.TextBoxState.TabIndex = 131
        Me.TextBoxState.TabStop = False
        Me.TextBoxState.Text = "0"
        Me.TextBoxState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ReceivedData
        '
        Me.Label_ReceivedData.Location = New System.Drawing.Point(65, 20)
        Me.Label_ReceivedData.Name = "Label_ReceivedData"
        Me.Label_ReceivedData.Size = New System.Drawing.Size(82, 13)
        Me.Label_ReceivedData.TabIndex = 34
        Me.Label_ReceivedData.Text = "received data"
        Me.Label_ReceivedData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_ReceivedData, "data received from mindwave")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File, Me.Menu_Language, Me.Menu_Help, Me.Menu_About})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(703, 24)
        Me.MenuStrip1.TabIndex = 154
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File_LoadConfiguration, Me.Menu_File_SaveConfigurationAs, Me.ToolStripSeparator8, Me.Menu_File_SaveImage, Me.ToolStripSeparator4, Me.Menu_File_Exit})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Size = New System.Drawing.Size(37, 20)
        Me.Menu_File.Text = "File"
        '
        'Menu_File_LoadConfiguration
        '
        Me.Menu_File_LoadConfiguration.Image = CType(resources.GetObject("Menu_File_LoadConfiguration.Image"), System.Drawing.Image)
        Me.Menu_File_LoadConfiguration.Name = "Menu_File_LoadConfiguration"
        Me.Menu_File_LoadConfiguration.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_LoadConfiguration.Text = "Load configuration"
        '
        'Menu_File_SaveConfigurationAs
        '
        Me.Menu_File_SaveConfigurationAs.Image = CType(resources.GetObject("Menu_File_SaveConfigurationAs.Image"), System.Drawing.Image)
        Me.Menu_File_SaveConfigurationAs.Name = "Menu_File_SaveConfigurationAs"
        Me.Menu_File_SaveConfigurationAs.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveConfigurationAs.Text = "Save configuration as"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_SaveImage
        '
        Me.Menu_File_SaveImage.Image = CType(resources.GetObject("Menu_File_SaveImage.Image"), System.Drawing.Image)
        Me.Menu_File_SaveImage.Name = "Menu_File_SaveImage"
        Me.Menu_File_SaveImage.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveImage.Text = "Save image"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_Exit
        '
        Me.Menu_File_Exit.Name = "Menu_File_Exit"
        Me.Menu_File_Exit.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_Exit.Text = "Exit"
        '
        'Menu_Language
        '
        Me.Menu_Language.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Language_English, Me.Menu_Language_Italian, Me.Menu_Language_Francais, Me.Menu_Language_Espanol, Me.Menu_Language_Deutsch, Me.Menu_Language_Japanese})
        Me.Menu_Language.Name = "Menu_Language"
        Me.Menu_Language.Size = New System.Drawing.Size(71, 20)
        Me.Menu_Language.Text = "Language"
        '
        'Menu_Language_English
        '
        Me.Menu_Language_English.Image = CType(resources.GetObject("Menu_Language_English.Image"), System.Drawing.Image)
        Me.Menu_Language_English.Name = "Menu_Language_English"
        Me.Menu_Language_English.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_English.Text = "English"
        '
        'Menu_Language_Italian
        '
        Me.Menu_Language_Italian.Image = CType(resources.GetObject("Menu_Language_Italian.Image"), System.Drawing.Image)
        Me.Menu_Language_Italian.Name = "Menu_Language_Italian"
        Me.Menu_Language_Italian.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_Italian.Text = "Italiano"
        '
        'Menu_Language_Francais
        '
        Me.Menu_Language_Francais.Image = CType(resources.GetObject("Menu_Language_Francais.Image"), System.Drawing.Image)
        Me.Menu_Language_Francais.Name = "Menu_Language_Francais"
        Me.Menu_Language_Francais.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_Francais.Text = "Francais"
        '
        'Menu_Language_Espanol
        '
        Me.Menu_Language_Espanol.Image = CType(resources.GetObject("Menu_Language_Espanol.Image"), System.Drawing.Image)
        Me.Menu_Language_Espanol.Name = "Menu_Language_Espanol"
        Me.Menu_Language_Espanol.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_Espanol.Text = "Espanol"
        '
        'Menu_Language_Deutsch
        '
        Me.Menu_Language_Deutsch.Image = CType(resources.GetObject("Menu_Language_Deutsch.Image"), System.Drawing.Image)
        Me.Menu_Language_Deutsch.Name = "Menu_Language_Deutsch"
        Me.Menu_Language_Deutsch.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_Deutsch.Text = "Deutsch"
        '
        'Menu_Language_Japanese
        '
        Me.Menu_Language_Japanese.Image = CType(resources.GetObject("Menu_Language_Japanese.Image"), System.Drawing.Image)
        Me.Menu_Language_Japanese.Name = "Menu_Language_Japanese"
        Me.Menu_Language_Japanese.Size = New System.Drawing.Size(121, 22)
        Me.Menu_Language_Japanese.Text = "Japanese"
        '
        'Menu_Help
        '
        Me.Menu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Help_ProgramHelp, Me.ToolStripSeparator2, Me.Menu_Help_OpenProgramFolder})
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Menu_Help.Text = "Help"
        '
        'Menu_Help_ProgramHelp
        '
        Me.Menu_Help_ProgramHelp.Image = CType(resources.GetObject("Menu_Help_ProgramHelp.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp.Name = "Menu_Help_ProgramHelp"
        Me.Menu_Help_ProgramHelp.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_ProgramHelp.Text = "Program help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
        '
        'Menu_Help_OpenProgramFolder
        '
        Me.Menu_Help_OpenProgramFolder.Image = CType(resources.GetObject("Menu_Help_OpenProgramFolder.Image"), System.Drawing.Image)
        Me.Menu_Help_OpenProgramFolder.Name = "Menu_Help_OpenProgramFolder"
        Me.Menu_Help_OpenProgramFolder.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_OpenProgramFolder.Text = "Open program folder"
        '
        'Menu_About
        '
        Me.Menu_About.Name = "Menu_About"
        Me.Menu_About.Size = New System.Drawing.Size(52, 20)
        Me.Menu_About.Text = "About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_SaveImage, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(703, 25)
        Me.ToolStrip1.TabIndex = 155
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_SaveImage
        '
        Me.ToolStripButton_SaveImage.Image = CType(resources.GetObject("ToolStripButton_SaveImage.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveImage.Name = "ToolStripButton_SaveImage"
        Me.ToolStripButton_SaveImage.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripButton_SaveImage.Text = "Save image"
        Me.ToolStripButton_SaveImage.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Label_Raw
        '
        Me.Label_Raw.AutoSize = True
        Me.Label_Raw.Location = New System.Drawing.Point(7, 48)
        Me.Label_Raw.Name = "Label_Raw"
        Me.Label_Raw.Size = New System.Drawing.Size(29, 13)
        Me.Label_Raw.TabIndex = 1
        Me.Label_Raw.Text = "Raw"
        '
        'Label_Signal
        '
        Me.Label_Signal.AutoSize = True
        Me.Label_Signal.Location = New System.Drawing.Point(7, 68)
        Me.Label_Signal.Name = "Label_Signal"
        Me.Label_Signal.Size = New System.Drawing.Size(36, 13)
        Me.Label_Signal.TabIndex = 3
        Me.Label_Signal.Text = "Signal"
        '
        'Label_Attention
        '
        Me.Label_Attention.AutoSize = True
        Me.Label_Attention.Location = New System.Drawing.Point(7, 88)
        Me.Label_Attention.Name = "Label_Attention"
        Me.Label_Attention.Size = New System.Drawing.Size(49, 13)
        Me.Label_Attention.TabIndex = 5
        Me.Label_Attention.Text = "Attention"
        '
        'Label_Meditation
        '
        Me.Label_Meditation.AutoSize = True
        Me.Label_Meditation.Location = New System.Drawing.Point(7, 108)
        Me.Label_Meditation.Name = "Label_Meditation"
        Me.Label_Meditation.Size = New System.Drawing.Size(56, 13)
        Me.Label_Meditation.TabIndex = 7
        Me.Label_Meditation.Text = "Meditation"
        '
        'Label_Delta
        '
        Me.Label_Delta.AutoSize = True
        Me.Label_Delta.Location = New System.Drawing.Point(7, 146)
        Me.Label_Delta.Name = "Label_Delta"
        Me.Label_Delta.Size = New System.Drawing.Size(32, 13)
        Me.Label_Delta.TabIndex = 9
        Me.Label_Delta.Text = "Delta"
        '
        'Label_Theta
        '
        Me.Label_Theta.AutoSize = True
        Me.Label_Theta.Location = New System.Drawing.Point(7, 166)
        Me.Label_Theta.Name = "Label_Theta"
        Me.Label_Theta.Size = New System.Drawing.Size(35, 13)
        Me.Label_Theta.TabIndex = 11
        Me.Label_Theta.Text = "Theta"
        '
        'Label_Alpha1
        '
        Me.Label_Alpha1.AutoSize = True
        Me.Label_Alpha1.Location = New System.Drawing.Point(7, 188)
        Me.Label_Alpha1.Name = "Label_Alpha1"
        Me.Label_Alpha1.Size = New System.Drawing.Size(40, 13)
        Me.Label_Alpha1.TabIndex = 13
        Me.Label_Alpha1.Text = "Alpha1"
        '
        'Label_Alpha2
        '
        Me.Label_Alpha2.AutoSize = True
        Me.Label_Alpha2.Location = New System.Drawing.Point(7, 208)
        Me.Label_Alpha2.Name = "Label_Alpha2"
        Me.Label_Alpha2.Size = New System.Drawing.Size(40, 13)
        Me.Label_Alpha2.TabIndex = 15
        Me.Label_Alpha2.Text = "Alpha2"
        '
        'Label_Beta1
        '
        Me.Label_Beta1.AutoSize = True
        Me.Label_Beta1.Location = New System.Drawing.Point(7, 228)
        Me.Label_Beta1.Name = "Label_Beta1"
        Me.Label_Beta1.Size = New System.Drawing.Size(35, 13)
        Me.Label_Beta1.TabIndex = 17
        Me.Label_Beta1.Text = "Beta1"
        '
        'Label_Beta2
        '
        Me.Label_Beta2.AutoSize = True
        Me.Label_Beta2.Location = New System.Drawing.Point(7, 248)
        Me.Label_Beta2.Name = "Label_Beta2"
        Me.Label_Beta2.Size = New System.Drawing.Size(35, 13)
        Me.Label_Beta2.TabIndex = 19
        Me.Label_Beta2.Text = "Beta2"
        '
        'Label_Gamma1
        '
        Me.Label_Gamma1.AutoSize = True
        Me.Label_Gamma1.Location = New System.Drawing.Point(7, 268)
        Me.Label_Gamma1.Name = "Label_Gamma1"
        Me.Label_Gamma1.Size = New System.Drawing.Size(49, 13)
        Me.Label_Gamma1.TabIndex = 21
        Me.Label_Gamma1.Text = "Gamma1"
        '
        'Label_Gamma2
        '
        Me.Label_Gamma2.AutoSize = True
        Me.Label_Gamma2.Location = New System.Drawing.Point(7, 288)
        Me.Label_Gamma2.Name = "Label_Gamma2"
        Me.Label_Gamma2.Size = New System.Drawing.Size(49, 13)
        Me.Label_Gamma2.TabIndex = 23
        Me.Label_Gamma2.Text = "Gamma2"
        '
        'Label_Gain
        '
        Me.Label_Gain.Location = New System.Drawing.Point(150, 20)
        Me.Label_Gain.Name = "Label_Gain"
        Me.Label_Gain.Size = New System.Drawing.Size(76, 13)
        Me.Label_Gain.TabIndex = 30
        Me.Label_Gain.Text = "gain"
        Me.Label_Gain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_OutData
        '
        Me.Label_OutData.Location = New System.Drawing.Point(292, 20)
        Me.Label_OutData.Name = "Label_OutData"
        Me.Label_OutData.Size = New System.Drawing.Size(81, 13)
        Me.Label_OutData.TabIndex = 31
        Me.Label_OutData.Text = "out data"
        Me.Label_OutData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_OutSlot
        '
        Me.Label_OutSlot.Location = New System.Drawing.Point(369, 20)
        Me.Label_OutSlot.Name = "Label_OutSlot"
        Me.Label_OutSlot.Size = New System.Drawing.Size(71, 13)
        Me.Label_OutSlot.TabIndex = 33
        Me.Label_OutSlot.Text = "out slot"
        Me.Label_OutSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Focus
        '
        Me.Label_Focus.AutoSize = True
        Me.Label_Focus.Location = New System.Drawing.Point(7, 128)
        Me.Label_Focus.Name = "Label_Focus"
        Me.Label_Focus.Size = New System.Drawing.Size(36, 13)
        Me.Label_Focus.TabIndex = 69
        Me.Label_Focus.Text = "Focus"
        '
        'Label_Offset
        '
        Me.Label_Offset.Location = New System.Drawing.Point(223, 20)
        Me.Label_Offset.Name = "Label_Offset"
        Me.Label_Offset.Size = New System.Drawing.Size(72, 13)
        Me.Label_Offset.TabIndex = 76
        Me.Label_Offset.Text = "offset"
        Me.Label_Offset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(433, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 13)
        Me.Label26.TabIndex = 110
        Me.Label26.Text = "0,5-3 Hz"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(433, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 111
        Me.Label25.Text = "3.5-7 Hz"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(433, 188)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 112
        Me.Label24.Text = "7.5-9 hz"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(433, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "10-12 Hz"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(433, 228)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 13)
        Me.Label30.TabIndex = 114
        Me.Label30.Text = "13-17 Hz"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(433, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 13)
        Me.Label29.TabIndex = 115
        Me.Label29.Text = "18-30 Hz"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(433, 268)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 13)
        Me.Label28.TabIndex = 116
        Me.Label28.Text = "31-40 Hz"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(433, 288)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 117
        Me.Label32.Text = "41-50 Hz"
        '
        'GroupBox_DataManager
        '
        Me.GroupBox_DataManager.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma2Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma1Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta2Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta1Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha2Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha1Slot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxThetaSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxDeltaSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxFocusSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxMeditationSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAttentionSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxSignalSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxRawSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma2Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma1Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta2Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta1Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha2Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha1Out)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxThetaOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxDeltaOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxFocusOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxMeditationOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAttentionOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxSignalOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxRawOut)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma2Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma1Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta2Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta1Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha2Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha1Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxThetaOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxDeltaOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxFocusOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxMeditationOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAttentionOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxSignalOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxRawOffset)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma2Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma1Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta2Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta1Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha2Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha1Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxThetaGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxDeltaGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxFocusGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxMeditationGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAttentionGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxSignalGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxRawGain)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma2)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxGamma1)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta2)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxBeta1)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha2)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAlpha1)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxTheta)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxDelta)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxFocus)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxMeditation)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxAttention)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxSignal)
        Me.GroupBox_DataManager.Controls.Add(Me.TextBoxraw)
        Me.GroupBox_DataManager.Controls.Add(Me.Label32)
        Me.GroupBox_DataManager.Controls.Add(Me.Label28)
        Me.GroupBox_DataManager.Controls.Add(Me.Label29)
        Me.GroupBox_DataManager.Controls.Add(Me.Label30)
        Me.GroupBox_DataManager.Controls.Add(Me.Label31)
        Me.GroupBox_DataManager.Controls.Add(Me.Label24)
        Me.GroupBox_DataManager.Controls.Add(Me.Label25)
        Me.GroupBox_DataManager.Controls.Add(Me.Label26)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Offset)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Focus)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_ReceivedData)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_OutSlot)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_OutData)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Gain)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Gamma2)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Gamma1)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Beta2)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Beta1)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Alpha2)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Alpha1)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Theta)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Delta)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Meditation)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Attention)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Signal)
        Me.GroupBox_DataManager.Controls.Add(Me.Label_Raw)
        Me.GroupBox_DataManager.Location = New System.Drawing.Point(9, 133)
        Me.GroupBox_DataManager.Name = "GroupBox_DataManager"
        Me.GroupBox_DataManager.Size = New System.Drawing.Size(488, 310)
        Me.GroupBox_DataManager.TabIndex = 77
        Me.GroupBox_DataManager.TabStop = False
        Me.GroupBox_DataManager.Text = "Data manager"
        '
        'TextBoxGamma2Slot
        '
        Me.TextBoxGamma2Slot.ArrowsIncrement = 1
        Me.TextBoxGamma2Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma2Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma2Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma2Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma2Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma2Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma2Slot.Increment = 0.2
        Me.TextBoxGamma2Slot.Location = New System.Drawing.Point(372, 287)
        Me.TextBoxGamma2Slot.MaxValue = 999
        Me.TextBoxGamma2Slot.MinValue = -1
        Me.TextBoxGamma2Slot.Name = "TextBoxGamma2Slot"
        Me.TextBoxGamma2Slot.NumericValue = 157
        Me.TextBoxGamma2Slot.NumericValueInteger = 157
        Me.TextBoxGamma2Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma2Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma2Slot.RoundingStep = 0
        Me.TextBoxGamma2Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma2Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxGamma2Slot.SuppressZeros = True
        Me.TextBoxGamma2Slot.TabIndex = 182
        Me.TextBoxGamma2Slot.Text = "157"
        Me.TextBoxGamma2Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma1Slot
        '
        Me.TextBoxGamma1Slot.ArrowsIncrement = 1
        Me.TextBoxGamma1Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma1Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma1Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma1Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma1Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma1Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma1Slot.Increment = 0.2
        Me.TextBoxGamma1Slot.Location = New System.Drawing.Point(372, 267)
        Me.TextBoxGamma1Slot.MaxValue = 999
        Me.TextBoxGamma1Slot.MinValue = -1
        Me.TextBoxGamma1Slot.Name = "TextBoxGamma1Slot"
        Me.TextBoxGamma1Slot.NumericValue = 156
        Me.TextBoxGamma1Slot.NumericValueInteger = 156
        Me.TextBoxGamma1Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma1Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma1Slot.RoundingStep = 0
        Me.TextBoxGamma1Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma1Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxGamma1Slot.SuppressZeros = True
        Me.TextBoxGamma1Slot.TabIndex = 181
        Me.TextBoxGamma1Slot.Text = "156"
        Me.TextBoxGamma1Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta2Slot
        '
        Me.TextBoxBeta2Slot.ArrowsIncrement = 1
        Me.TextBoxBeta2Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta2Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta2Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta2Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta2Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta2Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta2Slot.Increment = 0.2
        Me.TextBoxBeta2Slot.Location = New System.Drawing.Point(372, 247)
        Me.TextBoxBeta2Slot.MaxValue = 999
        Me.TextBoxBeta2Slot.MinValue = -1
        Me.TextBoxBeta2Slot.Name = "TextBoxBeta2Slot"
        Me.TextBoxBeta2Slot.NumericValue = 155
        Me.TextBoxBeta2Slot.NumericValueInteger = 155
        Me.TextBoxBeta2Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta2Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta2Slot.RoundingStep = 0
        Me.TextBoxBeta2Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta2Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxBeta2Slot.SuppressZeros = True
        Me.TextBoxBeta2Slot.TabIndex = 180
        Me.TextBoxBeta2Slot.Text = "155"
        Me.TextBoxBeta2Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta1Slot
        '
        Me.TextBoxBeta1Slot.ArrowsIncrement = 1
        Me.TextBoxBeta1Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta1Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta1Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta1Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta1Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta1Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta1Slot.Increment = 0.2
        Me.TextBoxBeta1Slot.Location = New System.Drawing.Point(372, 227)
        Me.TextBoxBeta1Slot.MaxValue = 999
        Me.TextBoxBeta1Slot.MinValue = -1
        Me.TextBoxBeta1Slot.Name = "TextBoxBeta1Slot"
        Me.TextBoxBeta1Slot.NumericValue = 154
        Me.TextBoxBeta1Slot.NumericValueInteger = 154
        Me.TextBoxBeta1Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta1Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta1Slot.RoundingStep = 0
        Me.TextBoxBeta1Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta1Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxBeta1Slot.SuppressZeros = True
        Me.TextBoxBeta1Slot.TabIndex = 179
        Me.TextBoxBeta1Slot.Text = "154"
        Me.TextBoxBeta1Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha2Slot
        '
        Me.TextBoxAlpha2Slot.ArrowsIncrement = 1
        Me.TextBoxAlpha2Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha2Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha2Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha2Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha2Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha2Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha2Slot.Increment = 0.2
        Me.TextBoxAlpha2Slot.Location = New System.Drawing.Point(372, 207)
        Me.TextBoxAlpha2Slot.MaxValue = 999
        Me.TextBoxAlpha2Slot.MinValue = -1
        Me.TextBoxAlpha2Slot.Name = "TextBoxAlpha2Slot"
        Me.TextBoxAlpha2Slot.NumericValue = 153
        Me.TextBoxAlpha2Slot.NumericValueInteger = 153
        Me.TextBoxAlpha2Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha2Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha2Slot.RoundingStep = 0
        Me.TextBoxAlpha2Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha2Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAlpha2Slot.SuppressZeros = True
        Me.TextBoxAlpha2Slot.TabIndex = 178
        Me.TextBoxAlpha2Slot.Text = "153"
        Me.TextBoxAlpha2Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha1Slot
        '
        Me.TextBoxAlpha1Slot.ArrowsIncrement = 1
        Me.TextBoxAlpha1Slot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha1Slot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha1Slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha1Slot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha1Slot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha1Slot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha1Slot.Increment = 0.2
        Me.TextBoxAlpha1Slot.Location = New System.Drawing.Point(372, 187)
        Me.TextBoxAlpha1Slot.MaxValue = 999
        Me.TextBoxAlpha1Slot.MinValue = -1
        Me.TextBoxAlpha1Slot.Name = "TextBoxAlpha1Slot"
        Me.TextBoxAlpha1Slot.NumericValue = 152
        Me.TextBoxAlpha1Slot.NumericValueInteger = 152
        Me.TextBoxAlpha1Slot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha1Slot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha1Slot.RoundingStep = 0
        Me.TextBoxAlpha1Slot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha1Slot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAlpha1Slot.SuppressZeros = True
        Me.TextBoxAlpha1Slot.TabIndex = 177
        Me.TextBoxAlpha1Slot.Text = "152"
        Me.TextBoxAlpha1Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxThetaSlot
        '
        Me.TextBoxThetaSlot.ArrowsIncrement = 1
        Me.TextBoxThetaSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxThetaSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxThetaSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxThetaSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxThetaSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThetaSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxThetaSlot.Increment = 0.2
        Me.TextBoxThetaSlot.Location = New System.Drawing.Point(372, 167)
        Me.TextBoxThetaSlot.MaxValue = 999
        Me.TextBoxThetaSlot.MinValue = -1
        Me.TextBoxThetaSlot.Name = "TextBoxThetaSlot"
        Me.TextBoxThetaSlot.NumericValue = 151
        Me.TextBoxThetaSlot.NumericValueInteger = 151
        Me.TextBoxThetaSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxThetaSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxThetaSlot.RoundingStep = 0
        Me.TextBoxThetaSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxThetaSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxThetaSlot.SuppressZeros = True
        Me.TextBoxThetaSlot.TabIndex = 176
        Me.TextBoxThetaSlot.Text = "151"
        Me.TextBoxThetaSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDeltaSlot
        '
        Me.TextBoxDeltaSlot.ArrowsIncrement = 1
        Me.TextBoxDeltaSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxDeltaSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxDeltaSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDeltaSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDeltaSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeltaSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDeltaSlot.Increment = 0.2
        Me.TextBoxDeltaSlot.Location = New System.Drawing.Point(372, 147)
        Me.TextBoxDeltaSlot.MaxValue = 999
        Me.TextBoxDeltaSlot.MinValue = -1
        Me.TextBoxDeltaSlot.Name = "TextBoxDeltaSlot"
        Me.TextBoxDeltaSlot.NumericValue = 150
        Me.TextBoxDeltaSlot.NumericValueInteger = 150
        Me.TextBoxDeltaSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxDeltaSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxDeltaSlot.RoundingStep = 0
        Me.TextBoxDeltaSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxDeltaSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxDeltaSlot.SuppressZeros = True
        Me.TextBoxDeltaSlot.TabIndex = 175
        Me.TextBoxDeltaSlot.Text = "150"
        Me.TextBoxDeltaSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxFocusSlot
        '
        Me.TextBoxFocusSlot.ArrowsIncrement = 1
        Me.TextBoxFocusSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxFocusSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxFocusSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFocusSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFocusSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFocusSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFocusSlot.Increment = 0.2
        Me.TextBoxFocusSlot.Location = New System.Drawing.Point(372, 127)
        Me.TextBoxFocusSlot.MaxValue = 999
        Me.TextBoxFocusSlot.MinValue = -1
        Me.TextBoxFocusSlot.Name = "TextBoxFocusSlot"
        Me.TextBoxFocusSlot.NumericValue = 140
        Me.TextBoxFocusSlot.NumericValueInteger = 140
        Me.TextBoxFocusSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxFocusSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxFocusSlot.RoundingStep = 0
        Me.TextBoxFocusSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxFocusSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxFocusSlot.SuppressZeros = True
        Me.TextBoxFocusSlot.TabIndex = 174
        Me.TextBoxFocusSlot.Text = "140"
        Me.TextBoxFocusSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMeditationSlot
        '
        Me.TextBoxMeditationSlot.ArrowsIncrement = 1
        Me.TextBoxMeditationSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxMeditationSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxMeditationSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMeditationSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMeditationSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMeditationSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMeditationSlot.Increment = 0.2
        Me.TextBoxMeditationSlot.Location = New System.Drawing.Point(372, 107)
        Me.TextBoxMeditationSlot.MaxValue = 999
        Me.TextBoxMeditationSlot.MinValue = -1
        Me.TextBoxMeditationSlot.Name = "TextBoxMeditationSlot"
        Me.TextBoxMeditationSlot.NumericValue = 130
        Me.TextBoxMeditationSlot.NumericValueInteger = 130
        Me.TextBoxMeditationSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxMeditationSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxMeditationSlot.RoundingStep = 0
        Me.TextBoxMeditationSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxMeditationSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxMeditationSlot.SuppressZeros = True
        Me.TextBoxMeditationSlot.TabIndex = 173
        Me.TextBoxMeditationSlot.Text = "130"
        Me.TextBoxMeditationSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAttentionSlot
        '
        Me.TextBoxAttentionSlot.ArrowsIncrement = 1
        Me.TextBoxAttentionSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAttentionSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAttentionSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAttentionSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAttentionSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttentionSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAttentionSlot.Increment = 0.2
        Me.TextBoxAttentionSlot.Location = New System.Drawing.Point(372, 87)
        Me.TextBoxAttentionSlot.MaxValue = 999
        Me.TextBoxAttentionSlot.MinValue = -1
        Me.TextBoxAttentionSlot.Name = "TextBoxAttentionSlot"
        Me.TextBoxAttentionSlot.NumericValue = 120
        Me.TextBoxAttentionSlot.NumericValueInteger = 120
        Me.TextBoxAttentionSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAttentionSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAttentionSlot.RoundingStep = 0
        Me.TextBoxAttentionSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAttentionSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAttentionSlot.SuppressZeros = True
        Me.TextBoxAttentionSlot.TabIndex = 172
        Me.TextBoxAttentionSlot.Text = "120"
        Me.TextBoxAttentionSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSignalSlot
        '
        Me.TextBoxSignalSlot.ArrowsIncrement = 1
        Me.TextBoxSignalSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxSignalSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxSignalSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSignalSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSignalSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignalSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSignalSlot.Increment = 0.2
        Me.TextBoxSignalSlot.Location = New System.Drawing.Point(372, 67)
        Me.TextBoxSignalSlot.MaxValue = 999
        Me.TextBoxSignalSlot.MinValue = -1
        Me.TextBoxSignalSlot.Name = "TextBoxSignalSlot"
        Me.TextBoxSignalSlot.NumericValue = 110
        Me.TextBoxSignalSlot.NumericValueInteger = 110
        Me.TextBoxSignalSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxSignalSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxSignalSlot.RoundingStep = 0
        Me.TextBoxSignalSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxSignalSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxSignalSlot.SuppressZeros = True
        Me.TextBoxSignalSlot.TabIndex = 171
        Me.TextBoxSignalSlot.Text = "110"
        Me.TextBoxSignalSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRawSlot
        '
        Me.TextBoxRawSlot.ArrowsIncrement = 1
        Me.TextBoxRawSlot.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxRawSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxRawSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRawSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRawSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRawSlot.ForeColor = System.Drawing.Color.Black
        Me.TextBoxRawSlot.Increment = 0.2
        Me.TextBoxRawSlot.Location = New System.Drawing.Point(372, 47)
        Me.TextBoxRawSlot.MaxValue = 999
        Me.TextBoxRawSlot.MinValue = -1
        Me.TextBoxRawSlot.Name = "TextBoxRawSlot"
        Me.TextBoxRawSlot.NumericValue = 100
        Me.TextBoxRawSlot.NumericValueInteger = 100
        Me.TextBoxRawSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxRawSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxRawSlot.RoundingStep = 0
        Me.TextBoxRawSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxRawSlot.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxRawSlot.SuppressZeros = True
        Me.TextBoxRawSlot.TabIndex = 170
        Me.TextBoxRawSlot.Text = "100"
        Me.TextBoxRawSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma2Out
        '
        Me.TextBoxGamma2Out.ArrowsIncrement = 0
        Me.TextBoxGamma2Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma2Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma2Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma2Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma2Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma2Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma2Out.Increment = 0
        Me.TextBoxGamma2Out.Location = New System.Drawing.Point(300, 287)
        Me.TextBoxGamma2Out.MaxValue = 99999999
        Me.TextBoxGamma2Out.MinValue = -99999999
        Me.TextBoxGamma2Out.Name = "TextBoxGamma2Out"
        Me.TextBoxGamma2Out.NumericValue = 0
        Me.TextBoxGamma2Out.ReadOnly = True
        Me.TextBoxGamma2Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma2Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma2Out.RoundingStep = 0
        Me.TextBoxGamma2Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma2Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxGamma2Out.SuppressZeros = True
        Me.TextBoxGamma2Out.TabIndex = 169
        Me.TextBoxGamma2Out.Text = "0"
        Me.TextBoxGamma2Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma1Out
        '
        Me.TextBoxGamma1Out.ArrowsIncrement = 0
        Me.TextBoxGamma1Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma1Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma1Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma1Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma1Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma1Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma1Out.Increment = 0
        Me.TextBoxGamma1Out.Location = New System.Drawing.Point(300, 267)
        Me.TextBoxGamma1Out.MaxValue = 99999999
        Me.TextBoxGamma1Out.MinValue = -99999999
        Me.TextBoxGamma1Out.Name = "TextBoxGamma1Out"
        Me.TextBoxGamma1Out.NumericValue = 0
        Me.TextBoxGamma1Out.ReadOnly = True
        Me.TextBoxGamma1Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma1Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma1Out.RoundingStep = 0
        Me.TextBoxGamma1Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma1Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxGamma1Out.SuppressZeros = True
        Me.TextBoxGamma1Out.TabIndex = 168
        Me.TextBoxGamma1Out.Text = "0"
        Me.TextBoxGamma1Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta2Out
        '
        Me.TextBoxBeta2Out.ArrowsIncrement = 0
        Me.TextBoxBeta2Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta2Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta2Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta2Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta2Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta2Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta2Out.Increment = 0
        Me.TextBoxBeta2Out.Location = New System.Drawing.Point(300, 247)
        Me.TextBoxBeta2Out.MaxValue = 99999999
        Me.TextBoxBeta2Out.MinValue = -99999999
        Me.TextBoxBeta2Out.Name = "TextBoxBeta2Out"
        Me.TextBoxBeta2Out.NumericValue = 0
        Me.TextBoxBeta2Out.ReadOnly = True
        Me.TextBoxBeta2Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta2Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta2Out.RoundingStep = 0
        Me.TextBoxBeta2Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta2Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxBeta2Out.SuppressZeros = True
        Me.TextBoxBeta2Out.TabIndex = 167
        Me.TextBoxBeta2Out.Text = "0"
        Me.TextBoxBeta2Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta1Out
        '
        Me.TextBoxBeta1Out.ArrowsIncrement = 0
        Me.TextBoxBeta1Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta1Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta1Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta1Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta1Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta1Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta1Out.Increment = 0
        Me.TextBoxBeta1Out.Location = New System.Drawing.Point(300, 227)
        Me.TextBoxBeta1Out.MaxValue = 99999999
        Me.TextBoxBeta1Out.MinValue = -99999999
        Me.TextBoxBeta1Out.Name = "TextBoxBeta1Out"
        Me.TextBoxBeta1Out.NumericValue = 0
        Me.TextBoxBeta1Out.ReadOnly = True
        Me.TextBoxBeta1Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta1Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta1Out.RoundingStep = 0
        Me.TextBoxBeta1Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta1Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxBeta1Out.SuppressZeros = True
        Me.TextBoxBeta1Out.TabIndex = 166
        Me.TextBoxBeta1Out.Text = "0"
        Me.TextBoxBeta1Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha2Out
        '
        Me.TextBoxAlpha2Out.ArrowsIncrement = 0
        Me.TextBoxAlpha2Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha2Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha2Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha2Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha2Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha2Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha2Out.Increment = 0
        Me.TextBoxAlpha2Out.Location = New System.Drawing.Point(300, 207)
        Me.TextBoxAlpha2Out.MaxValue = 99999999
        Me.TextBoxAlpha2Out.MinValue = -99999999
        Me.TextBoxAlpha2Out.Name = "TextBoxAlpha2Out"
        Me.TextBoxAlpha2Out.NumericValue = 0
        Me.TextBoxAlpha2Out.ReadOnly = True
        Me.TextBoxAlpha2Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha2Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha2Out.RoundingStep = 0
        Me.TextBoxAlpha2Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha2Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAlpha2Out.SuppressZeros = True
        Me.TextBoxAlpha2Out.TabIndex = 165
        Me.TextBoxAlpha2Out.Text = "0"
        Me.TextBoxAlpha2Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha1Out
        '
        Me.TextBoxAlpha1Out.ArrowsIncrement = 0
        Me.TextBoxAlpha1Out.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha1Out.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha1Out.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha1Out.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha1Out.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha1Out.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha1Out.Increment = 0
        Me.TextBoxAlpha1Out.Location = New System.Drawing.Point(300, 187)
        Me.TextBoxAlpha1Out.MaxValue = 99999999
        Me.TextBoxAlpha1Out.MinValue = -99999999
        Me.TextBoxAlpha1Out.Name = "TextBoxAlpha1Out"
        Me.TextBoxAlpha1Out.NumericValue = 0
        Me.TextBoxAlpha1Out.ReadOnly = True
        Me.TextBoxAlpha1Out.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha1Out.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha1Out.RoundingStep = 0
        Me.TextBoxAlpha1Out.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha1Out.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAlpha1Out.SuppressZeros = True
        Me.TextBoxAlpha1Out.TabIndex = 164
        Me.TextBoxAlpha1Out.Text = "0"
        Me.TextBoxAlpha1Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxThetaOut
        '
        Me.TextBoxThetaOut.ArrowsIncrement = 0
        Me.TextBoxThetaOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxThetaOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxThetaOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxThetaOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxThetaOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThetaOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxThetaOut.Increment = 0
        Me.TextBoxThetaOut.Location = New System.Drawing.Point(300, 167)
        Me.TextBoxThetaOut.MaxValue = 99999999
        Me.TextBoxThetaOut.MinValue = -99999999
        Me.TextBoxThetaOut.Name = "TextBoxThetaOut"
        Me.TextBoxThetaOut.NumericValue = 0
        Me.TextBoxThetaOut.ReadOnly = True
        Me.TextBoxThetaOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxThetaOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxThetaOut.RoundingStep = 0
        Me.TextBoxThetaOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxThetaOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxThetaOut.SuppressZeros = True
        Me.TextBoxThetaOut.TabIndex = 163
        Me.TextBoxThetaOut.Text = "0"
        Me.TextBoxThetaOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDeltaOut
        '
        Me.TextBoxDeltaOut.ArrowsIncrement = 0
        Me.TextBoxDeltaOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxDeltaOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxDeltaOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDeltaOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDeltaOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeltaOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDeltaOut.Increment = 0
        Me.TextBoxDeltaOut.Location = New System.Drawing.Point(300, 147)
        Me.TextBoxDeltaOut.MaxValue = 99999999
        Me.TextBoxDeltaOut.MinValue = -99999999
        Me.TextBoxDeltaOut.Name = "TextBoxDeltaOut"
        Me.TextBoxDeltaOut.NumericValue = 0
        Me.TextBoxDeltaOut.ReadOnly = True
        Me.TextBoxDeltaOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxDeltaOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxDeltaOut.RoundingStep = 0
        Me.TextBoxDeltaOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxDeltaOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxDeltaOut.SuppressZeros = True
        Me.TextBoxDeltaOut.TabIndex = 162
        Me.TextBoxDeltaOut.Text = "0"
        Me.TextBoxDeltaOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxFocusOut
        '
        Me.TextBoxFocusOut.ArrowsIncrement = 0
        Me.TextBoxFocusOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxFocusOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxFocusOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFocusOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFocusOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFocusOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFocusOut.Increment = 0
        Me.TextBoxFocusOut.Location = New System.Drawing.Point(300, 127)
        Me.TextBoxFocusOut.MaxValue = 99999999
        Me.TextBoxFocusOut.MinValue = -99999999
        Me.TextBoxFocusOut.Name = "TextBoxFocusOut"
        Me.TextBoxFocusOut.NumericValue = 0
        Me.TextBoxFocusOut.ReadOnly = True
        Me.TextBoxFocusOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxFocusOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxFocusOut.RoundingStep = 0
        Me.TextBoxFocusOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxFocusOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxFocusOut.SuppressZeros = True
        Me.TextBoxFocusOut.TabIndex = 161
        Me.TextBoxFocusOut.Text = "0"
        Me.TextBoxFocusOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMeditationOut
        '
        Me.TextBoxMeditationOut.ArrowsIncrement = 0
        Me.TextBoxMeditationOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxMeditationOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxMeditationOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMeditationOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMeditationOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMeditationOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMeditationOut.Increment = 0
        Me.TextBoxMeditationOut.Location = New System.Drawing.Point(300, 107)
        Me.TextBoxMeditationOut.MaxValue = 99999999
        Me.TextBoxMeditationOut.MinValue = -99999999
        Me.TextBoxMeditationOut.Name = "TextBoxMeditationOut"
        Me.TextBoxMeditationOut.NumericValue = 0
        Me.TextBoxMeditationOut.ReadOnly = True
        Me.TextBoxMeditationOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxMeditationOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxMeditationOut.RoundingStep = 0
        Me.TextBoxMeditationOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxMeditationOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxMeditationOut.SuppressZeros = True
        Me.TextBoxMeditationOut.TabIndex = 160
        Me.TextBoxMeditationOut.Text = "0"
        Me.TextBoxMeditationOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAttentionOut
        '
        Me.TextBoxAttentionOut.ArrowsIncrement = 0
        Me.TextBoxAttentionOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAttentionOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAttentionOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAttentionOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAttentionOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttentionOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAttentionOut.Increment = 0
        Me.TextBoxAttentionOut.Location = New System.Drawing.Point(300, 87)
        Me.TextBoxAttentionOut.MaxValue = 99999999
        Me.TextBoxAttentionOut.MinValue = -99999999
        Me.TextBoxAttentionOut.Name = "TextBoxAttentionOut"
        Me.TextBoxAttentionOut.NumericValue = 0
        Me.TextBoxAttentionOut.ReadOnly = True
        Me.TextBoxAttentionOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAttentionOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAttentionOut.RoundingStep = 0
        Me.TextBoxAttentionOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAttentionOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxAttentionOut.SuppressZeros = True
        Me.TextBoxAttentionOut.TabIndex = 159
        Me.TextBoxAttentionOut.Text = "0"
        Me.TextBoxAttentionOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSignalOut
        '
        Me.TextBoxSignalOut.ArrowsIncrement = 0
        Me.TextBoxSignalOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxSignalOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxSignalOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSignalOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSignalOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignalOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSignalOut.Increment = 0
        Me.TextBoxSignalOut.Location = New System.Drawing.Point(300, 67)
        Me.TextBoxSignalOut.MaxValue = 99999999
        Me.TextBoxSignalOut.MinValue = -99999999
        Me.TextBoxSignalOut.Name = "TextBoxSignalOut"
        Me.TextBoxSignalOut.NumericValue = 0
        Me.TextBoxSignalOut.ReadOnly = True
        Me.TextBoxSignalOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxSignalOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxSignalOut.RoundingStep = 0
        Me.TextBoxSignalOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxSignalOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxSignalOut.SuppressZeros = True
        Me.TextBoxSignalOut.TabIndex = 158
        Me.TextBoxSignalOut.Text = "0"
        Me.TextBoxSignalOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRawOut
        '
        Me.TextBoxRawOut.ArrowsIncrement = 0
        Me.TextBoxRawOut.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxRawOut.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxRawOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRawOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRawOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRawOut.ForeColor = System.Drawing.Color.Black
        Me.TextBoxRawOut.Increment = 0
        Me.TextBoxRawOut.Location = New System.Drawing.Point(300, 47)
        Me.TextBoxRawOut.MaxValue = 99999999
        Me.TextBoxRawOut.MinValue = -99999999
        Me.TextBoxRawOut.Name = "TextBoxRawOut"
        Me.TextBoxRawOut.NumericValue = 0
        Me.TextBoxRawOut.ReadOnly = True
        Me.TextBoxRawOut.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxRawOut.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxRawOut.RoundingStep = 0
        Me.TextBoxRawOut.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxRawOut.Size = New System.Drawing.Size(55, 15)
        Me.TextBoxRawOut.SuppressZeros = True
        Me.TextBoxRawOut.TabIndex = 157
        Me.TextBoxRawOut.Text = "0"
        Me.TextBoxRawOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma2Offset
        '
        Me.TextBoxGamma2Offset.ArrowsIncrement = 1
        Me.TextBoxGamma2Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma2Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma2Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma2Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma2Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma2Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma2Offset.Increment = 0.2
        Me.TextBoxGamma2Offset.Location = New System.Drawing.Point(235, 287)
        Me.TextBoxGamma2Offset.MaxValue = 999999
        Me.TextBoxGamma2Offset.MinValue = -999999
        Me.TextBoxGamma2Offset.Name = "TextBoxGamma2Offset"
        Me.TextBoxGamma2Offset.NumericValue = 0
        Me.TextBoxGamma2Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma2Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma2Offset.RoundingStep = 0
        Me.TextBoxGamma2Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma2Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxGamma2Offset.SuppressZeros = True
        Me.TextBoxGamma2Offset.TabIndex = 156
        Me.TextBoxGamma2Offset.Text = "0"
        Me.TextBoxGamma2Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma1Offset
        '
        Me.TextBoxGamma1Offset.ArrowsIncrement = 1
        Me.TextBoxGamma1Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma1Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma1Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma1Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma1Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma1Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma1Offset.Increment = 0.2
        Me.TextBoxGamma1Offset.Location = New System.Drawing.Point(235, 267)
        Me.TextBoxGamma1Offset.MaxValue = 999999
        Me.TextBoxGamma1Offset.MinValue = -999999
        Me.TextBoxGamma1Offset.Name = "TextBoxGamma1Offset"
        Me.TextBoxGamma1Offset.NumericValue = 0
        Me.TextBoxGamma1Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma1Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma1Offset.RoundingStep = 0
        Me.TextBoxGamma1Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma1Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxGamma1Offset.SuppressZeros = True
        Me.TextBoxGamma1Offset.TabIndex = 155
        Me.TextBoxGamma1Offset.Text = "0"
        Me.TextBoxGamma1Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta2Offset
        '
        Me.TextBoxBeta2Offset.ArrowsIncrement = 1
        Me.TextBoxBeta2Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta2Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta2Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta2Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta2Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta2Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta2Offset.Increment = 0.2
        Me.TextBoxBeta2Offset.Location = New System.Drawing.Point(235, 247)
        Me.TextBoxBeta2Offset.MaxValue = 999999
        Me.TextBoxBeta2Offset.MinValue = -999999
        Me.TextBoxBeta2Offset.Name = "TextBoxBeta2Offset"
        Me.TextBoxBeta2Offset.NumericValue = 0
        Me.TextBoxBeta2Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta2Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta2Offset.RoundingStep = 0
        Me.TextBoxBeta2Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta2Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxBeta2Offset.SuppressZeros = True
        Me.TextBoxBeta2Offset.TabIndex = 154
        Me.TextBoxBeta2Offset.Text = "0"
        Me.TextBoxBeta2Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta1Offset
        '
        Me.TextBoxBeta1Offset.ArrowsIncrement = 1
        Me.TextBoxBeta1Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta1Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta1Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta1Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta1Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta1Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta1Offset.Increment = 0.2
        Me.TextBoxBeta1Offset.Location = New System.Drawing.Point(235, 227)
        Me.TextBoxBeta1Offset.MaxValue = 999999
        Me.TextBoxBeta1Offset.MinValue = -999999
        Me.TextBoxBeta1Offset.Name = "TextBoxBeta1Offset"
        Me.TextBoxBeta1Offset.NumericValue = 0
        Me.TextBoxBeta1Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta1Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta1Offset.RoundingStep = 0
        Me.TextBoxBeta1Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta1Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxBeta1Offset.SuppressZeros = True
        Me.TextBoxBeta1Offset.TabIndex = 153
        Me.TextBoxBeta1Offset.Text = "0"
        Me.TextBoxBeta1Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha2Offset
        '
        Me.TextBoxAlpha2Offset.ArrowsIncrement = 1
        Me.TextBoxAlpha2Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha2Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha2Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha2Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha2Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha2Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha2Offset.Increment = 0.2
        Me.TextBoxAlpha2Offset.Location = New System.Drawing.Point(235, 207)
        Me.TextBoxAlpha2Offset.MaxValue = 999999
        Me.TextBoxAlpha2Offset.MinValue = -999999
        Me.TextBoxAlpha2Offset.Name = "TextBoxAlpha2Offset"
        Me.TextBoxAlpha2Offset.NumericValue = 0
        Me.TextBoxAlpha2Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha2Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha2Offset.RoundingStep = 0
        Me.TextBoxAlpha2Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha2Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxAlpha2Offset.SuppressZeros = True
        Me.TextBoxAlpha2Offset.TabIndex = 152
        Me.TextBoxAlpha2Offset.Text = "0"
        Me.TextBoxAlpha2Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha1Offset
        '
        Me.TextBoxAlpha1Offset.ArrowsIncrement = 1
        Me.TextBoxAlpha1Offset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha1Offset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha1Offset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha1Offset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha1Offset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha1Offset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha1Offset.Increment = 0.2
        Me.TextBoxAlpha1Offset.Location = New System.Drawing.Point(235, 187)
        Me.TextBoxAlpha1Offset.MaxValue = 999999
        Me.TextBoxAlpha1Offset.MinValue = -999999
        Me.TextBoxAlpha1Offset.Name = "TextBoxAlpha1Offset"
        Me.TextBoxAlpha1Offset.NumericValue = 0
        Me.TextBoxAlpha1Offset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha1Offset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha1Offset.RoundingStep = 0
        Me.TextBoxAlpha1Offset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha1Offset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxAlpha1Offset.SuppressZeros = True
        Me.TextBoxAlpha1Offset.TabIndex = 151
        Me.TextBoxAlpha1Offset.Text = "0"
        Me.TextBoxAlpha1Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxThetaOffset
        '
        Me.TextBoxThetaOffset.ArrowsIncrement = 1
        Me.TextBoxThetaOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxThetaOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxThetaOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxThetaOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxThetaOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThetaOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxThetaOffset.Increment = 0.2
        Me.TextBoxThetaOffset.Location = New System.Drawing.Point(235, 167)
        Me.TextBoxThetaOffset.MaxValue = 999999
        Me.TextBoxThetaOffset.MinValue = -999999
        Me.TextBoxThetaOffset.Name = "TextBoxThetaOffset"
        Me.TextBoxThetaOffset.NumericValue = 0
        Me.TextBoxThetaOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxThetaOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxThetaOffset.RoundingStep = 0
        Me.TextBoxThetaOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxThetaOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxThetaOffset.SuppressZeros = True
        Me.TextBoxThetaOffset.TabIndex = 150
        Me.TextBoxThetaOffset.Text = "0"
        Me.TextBoxThetaOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDeltaOffset
        '
        Me.TextBoxDeltaOffset.ArrowsIncrement = 1
        Me.TextBoxDeltaOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxDeltaOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxDeltaOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDeltaOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDeltaOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeltaOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDeltaOffset.Increment = 0.2
        Me.TextBoxDeltaOffset.Location = New System.Drawing.Point(235, 147)
        Me.TextBoxDeltaOffset.MaxValue = 999999
        Me.TextBoxDeltaOffset.MinValue = -999999
        Me.TextBoxDeltaOffset.Name = "TextBoxDeltaOffset"
        Me.TextBoxDeltaOffset.NumericValue = 0
        Me.TextBoxDeltaOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxDeltaOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxDeltaOffset.RoundingStep = 0
        Me.TextBoxDeltaOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxDeltaOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxDeltaOffset.SuppressZeros = True
        Me.TextBoxDeltaOffset.TabIndex = 149
        Me.TextBoxDeltaOffset.Text = "0"
        Me.TextBoxDeltaOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxFocusOffset
        '
        Me.TextBoxFocusOffset.ArrowsIncrement = 1
        Me.TextBoxFocusOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxFocusOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxFocusOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFocusOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFocusOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFocusOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFocusOffset.Increment = 0.2
        Me.TextBoxFocusOffset.Location = New System.Drawing.Point(235, 127)
        Me.TextBoxFocusOffset.MaxValue = 999999
        Me.TextBoxFocusOffset.MinValue = -999999
        Me.TextBoxFocusOffset.Name = "TextBoxFocusOffset"
        Me.TextBoxFocusOffset.NumericValue = 0
        Me.TextBoxFocusOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxFocusOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxFocusOffset.RoundingStep = 0
        Me.TextBoxFocusOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxFocusOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxFocusOffset.SuppressZeros = True
        Me.TextBoxFocusOffset.TabIndex = 148
        Me.TextBoxFocusOffset.Text = "0"
        Me.TextBoxFocusOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMeditationOffset
        '
        Me.TextBoxMeditationOffset.ArrowsIncrement = 1
        Me.TextBoxMeditationOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxMeditationOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxMeditationOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMeditationOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMeditationOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMeditationOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMeditationOffset.Increment = 0.2
        Me.TextBoxMeditationOffset.Location = New System.Drawing.Point(235, 107)
        Me.TextBoxMeditationOffset.MaxValue = 999999
        Me.TextBoxMeditationOffset.MinValue = -999999
        Me.TextBoxMeditationOffset.Name = "TextBoxMeditationOffset"
        Me.TextBoxMeditationOffset.NumericValue = 0
        Me.TextBoxMeditationOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxMeditationOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxMeditationOffset.RoundingStep = 0
        Me.TextBoxMeditationOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxMeditationOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxMeditationOffset.SuppressZeros = True
        Me.TextBoxMeditationOffset.TabIndex = 147
        Me.TextBoxMeditationOffset.Text = "0"
        Me.TextBoxMeditationOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAttentionOffset
        '
        Me.TextBoxAttentionOffset.ArrowsIncrement = 1
        Me.TextBoxAttentionOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAttentionOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAttentionOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAttentionOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAttentionOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttentionOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAttentionOffset.Increment = 0.2
        Me.TextBoxAttentionOffset.Location = New System.Drawing.Point(235, 87)
        Me.TextBoxAttentionOffset.MaxValue = 999999
        Me.TextBoxAttentionOffset.MinValue = -999999
        Me.TextBoxAttentionOffset.Name = "TextBoxAttentionOffset"
        Me.TextBoxAttentionOffset.NumericValue = 0
        Me.TextBoxAttentionOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAttentionOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAttentionOffset.RoundingStep = 0
        Me.TextBoxAttentionOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAttentionOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxAttentionOffset.SuppressZeros = True
        Me.TextBoxAttentionOffset.TabIndex = 146
        Me.TextBoxAttentionOffset.Text = "0"
        Me.TextBoxAttentionOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSignalOffset
        '
        Me.TextBoxSignalOffset.ArrowsIncrement = 1
        Me.TextBoxSignalOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxSignalOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxSignalOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSignalOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSignalOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignalOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSignalOffset.Increment = 0.2
        Me.TextBoxSignalOffset.Location = New System.Drawing.Point(235, 67)
        Me.TextBoxSignalOffset.MaxValue = 999999
        Me.TextBoxSignalOffset.MinValue = -999999
        Me.TextBoxSignalOffset.Name = "TextBoxSignalOffset"
        Me.TextBoxSignalOffset.NumericValue = 0
        Me.TextBoxSignalOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxSignalOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxSignalOffset.RoundingStep = 0
        Me.TextBoxSignalOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxSignalOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxSignalOffset.SuppressZeros = True
        Me.TextBoxSignalOffset.TabIndex = 145
        Me.TextBoxSignalOffset.Text = "0"
        Me.TextBoxSignalOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRawOffset
        '
        Me.TextBoxRawOffset.ArrowsIncrement = 1
        Me.TextBoxRawOffset.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxRawOffset.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxRawOffset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRawOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRawOffset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRawOffset.ForeColor = System.Drawing.Color.Black
        Me.TextBoxRawOffset.Increment = 0.2
        Me.TextBoxRawOffset.Location = New System.Drawing.Point(235, 47)
        Me.TextBoxRawOffset.MaxValue = 999999
        Me.TextBoxRawOffset.MinValue = -999999
        Me.TextBoxRawOffset.Name = "TextBoxRawOffset"
        Me.TextBoxRawOffset.NumericValue = 500
        Me.TextBoxRawOffset.NumericValueInteger = 500
        Me.TextBoxRawOffset.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxRawOffset.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxRawOffset.RoundingStep = 0
        Me.TextBoxRawOffset.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxRawOffset.Size = New System.Drawing.Size(49, 15)
        Me.TextBoxRawOffset.SuppressZeros = True
        Me.TextBoxRawOffset.TabIndex = 144
        Me.TextBoxRawOffset.Text = "500"
        Me.TextBoxRawOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma2Gain
        '
        Me.TextBoxGamma2Gain.ArrowsIncrement = 0.01
        Me.TextBoxGamma2Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma2Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma2Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma2Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma2Gain.Decimals = 4
        Me.TextBoxGamma2Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma2Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma2Gain.Increment = 0.01
        Me.TextBoxGamma2Gain.Location = New System.Drawing.Point(152, 287)
        Me.TextBoxGamma2Gain.MaxValue = 9999
        Me.TextBoxGamma2Gain.MinValue = 0.001
        Me.TextBoxGamma2Gain.Name = "TextBoxGamma2Gain"
        Me.TextBoxGamma2Gain.NumericValue = 0.01
        Me.TextBoxGamma2Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma2Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma2Gain.RoundingStep = 0.01
        Me.TextBoxGamma2Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma2Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxGamma2Gain.SuppressZeros = True
        Me.TextBoxGamma2Gain.TabIndex = 143
        Me.TextBoxGamma2Gain.Text = "0.01"
        Me.TextBoxGamma2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma1Gain
        '
        Me.TextBoxGamma1Gain.ArrowsIncrement = 0.01
        Me.TextBoxGamma1Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma1Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma1Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma1Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma1Gain.Decimals = 4
        Me.TextBoxGamma1Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma1Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma1Gain.Increment = 0.01
        Me.TextBoxGamma1Gain.Location = New System.Drawing.Point(152, 267)
        Me.TextBoxGamma1Gain.MaxValue = 9999
        Me.TextBoxGamma1Gain.MinValue = 0.001
        Me.TextBoxGamma1Gain.Name = "TextBoxGamma1Gain"
        Me.TextBoxGamma1Gain.NumericValue = 0.01
        Me.TextBoxGamma1Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma1Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma1Gain.RoundingStep = 0.01
        Me.TextBoxGamma1Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma1Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxGamma1Gain.SuppressZeros = True
        Me.TextBoxGamma1Gain.TabIndex = 142
        Me.TextBoxGamma1Gain.Text = "0.01"
        Me.TextBoxGamma1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta2Gain
        '
        Me.TextBoxBeta2Gain.ArrowsIncrement = 0.01
        Me.TextBoxBeta2Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta2Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta2Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta2Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta2Gain.Decimals = 4
        Me.TextBoxBeta2Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta2Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta2Gain.Increment = 0.01
        Me.TextBoxBeta2Gain.Location = New System.Drawing.Point(152, 246)
        Me.TextBoxBeta2Gain.MaxValue = 9999
        Me.TextBoxBeta2Gain.MinValue = 0.001
        Me.TextBoxBeta2Gain.Name = "TextBoxBeta2Gain"
        Me.TextBoxBeta2Gain.NumericValue = 0.01
        Me.TextBoxBeta2Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta2Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta2Gain.RoundingStep = 0.01
        Me.TextBoxBeta2Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta2Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxBeta2Gain.SuppressZeros = True
        Me.TextBoxBeta2Gain.TabIndex = 141
        Me.TextBoxBeta2Gain.Text = "0.01"
        Me.TextBoxBeta2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta1Gain
        '
        Me.TextBoxBeta1Gain.ArrowsIncrement = 0.01
        Me.TextBoxBeta1Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta1Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta1Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta1Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta1Gain.Decimals = 4
        Me.TextBoxBeta1Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta1Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta1Gain.Increment = 0.01
        Me.TextBoxBeta1Gain.Location = New System.Drawing.Point(152, 227)
        Me.TextBoxBeta1Gain.MaxValue = 9999
        Me.TextBoxBeta1Gain.MinValue = 0.001
        Me.TextBoxBeta1Gain.Name = "TextBoxBeta1Gain"
        Me.TextBoxBeta1Gain.NumericValue = 0.01
        Me.TextBoxBeta1Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta1Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta1Gain.RoundingStep = 0.01
        Me.TextBoxBeta1Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta1Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxBeta1Gain.SuppressZeros = True
        Me.TextBoxBeta1Gain.TabIndex = 140
        Me.TextBoxBeta1Gain.Text = "0.01"
        Me.TextBoxBeta1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha2Gain
        '
        Me.TextBoxAlpha2Gain.ArrowsIncrement = 0.01
        Me.TextBoxAlpha2Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha2Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha2Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha2Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha2Gain.Decimals = 4
        Me.TextBoxAlpha2Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha2Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha2Gain.Increment = 0.01
        Me.TextBoxAlpha2Gain.Location = New System.Drawing.Point(152, 207)
        Me.TextBoxAlpha2Gain.MaxValue = 9999
        Me.TextBoxAlpha2Gain.MinValue = 0.001
        Me.TextBoxAlpha2Gain.Name = "TextBoxAlpha2Gain"
        Me.TextBoxAlpha2Gain.NumericValue = 0.01
        Me.TextBoxAlpha2Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha2Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha2Gain.RoundingStep = 0.01
        Me.TextBoxAlpha2Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha2Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAlpha2Gain.SuppressZeros = True
        Me.TextBoxAlpha2Gain.TabIndex = 139
        Me.TextBoxAlpha2Gain.Text = "0.01"
        Me.TextBoxAlpha2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha1Gain
        '
        Me.TextBoxAlpha1Gain.ArrowsIncrement = 0.01
        Me.TextBoxAlpha1Gain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha1Gain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha1Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha1Gain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha1Gain.Decimals = 4
        Me.TextBoxAlpha1Gain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha1Gain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha1Gain.Increment = 0.01
        Me.TextBoxAlpha1Gain.Location = New System.Drawing.Point(152, 187)
        Me.TextBoxAlpha1Gain.MaxValue = 9999
        Me.TextBoxAlpha1Gain.MinValue = 0.001
        Me.TextBoxAlpha1Gain.Name = "TextBoxAlpha1Gain"
        Me.TextBoxAlpha1Gain.NumericValue = 0.01
        Me.TextBoxAlpha1Gain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha1Gain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha1Gain.RoundingStep = 0.01
        Me.TextBoxAlpha1Gain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha1Gain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAlpha1Gain.SuppressZeros = True
        Me.TextBoxAlpha1Gain.TabIndex = 138
        Me.TextBoxAlpha1Gain.Text = "0.01"
        Me.TextBoxAlpha1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxThetaGain
        '
        Me.TextBoxThetaGain.ArrowsIncrement = 0.01
        Me.TextBoxThetaGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxThetaGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxThetaGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxThetaGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxThetaGain.Decimals = 4
        Me.TextBoxThetaGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThetaGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxThetaGain.Increment = 0.01
        Me.TextBoxThetaGain.Location = New System.Drawing.Point(152, 167)
        Me.TextBoxThetaGain.MaxValue = 9999
        Me.TextBoxThetaGain.MinValue = 0.001
        Me.TextBoxThetaGain.Name = "TextBoxThetaGain"
        Me.TextBoxThetaGain.NumericValue = 0.01
        Me.TextBoxThetaGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxThetaGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxThetaGain.RoundingStep = 0.01
        Me.TextBoxThetaGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxThetaGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxThetaGain.SuppressZeros = True
        Me.TextBoxThetaGain.TabIndex = 137
        Me.TextBoxThetaGain.Text = "0.01"
        Me.TextBoxThetaGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDeltaGain
        '
        Me.TextBoxDeltaGain.ArrowsIncrement = 0.01
        Me.TextBoxDeltaGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxDeltaGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxDeltaGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDeltaGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDeltaGain.Decimals = 4
        Me.TextBoxDeltaGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeltaGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDeltaGain.Increment = 0.01
        Me.TextBoxDeltaGain.Location = New System.Drawing.Point(152, 147)
        Me.TextBoxDeltaGain.MaxValue = 9999
        Me.TextBoxDeltaGain.MinValue = 0.001
        Me.TextBoxDeltaGain.Name = "TextBoxDeltaGain"
        Me.TextBoxDeltaGain.NumericValue = 0.01
        Me.TextBoxDeltaGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxDeltaGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxDeltaGain.RoundingStep = 0.01
        Me.TextBoxDeltaGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxDeltaGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxDeltaGain.SuppressZeros = True
        Me.TextBoxDeltaGain.TabIndex = 136
        Me.TextBoxDeltaGain.Text = "0.01"
        Me.TextBoxDeltaGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxFocusGain
        '
        Me.TextBoxFocusGain.ArrowsIncrement = 0.1
        Me.TextBoxFocusGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxFocusGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxFocusGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFocusGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFocusGain.Decimals = 1
        Me.TextBoxFocusGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFocusGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFocusGain.Increment = 0.02
        Me.TextBoxFocusGain.Location = New System.Drawing.Point(152, 127)
        Me.TextBoxFocusGain.MaxValue = 9999
        Me.TextBoxFocusGain.MinValue = 0.1
        Me.TextBoxFocusGain.Name = "TextBoxFocusGain"
        Me.TextBoxFocusGain.NumericValue = 10
        Me.TextBoxFocusGain.NumericValueInteger = 10
        Me.TextBoxFocusGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxFocusGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxFocusGain.RoundingStep = 0.1
        Me.TextBoxFocusGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxFocusGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxFocusGain.SuppressZeros = True
        Me.TextBoxFocusGain.TabIndex = 135
        Me.TextBoxFocusGain.Text = "10"
        Me.TextBoxFocusGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMeditationGain
        '
        Me.TextBoxMeditationGain.ArrowsIncrement = 0.1
        Me.TextBoxMeditationGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxMeditationGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxMeditationGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMeditationGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMeditationGain.Decimals = 1
        Me.TextBoxMeditationGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMeditationGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMeditationGain.Increment = 0.02
        Me.TextBoxMeditationGain.Location = New System.Drawing.Point(152, 107)
        Me.TextBoxMeditationGain.MaxValue = 9999
        Me.TextBoxMeditationGain.MinValue = 0.1
        Me.TextBoxMeditationGain.Name = "TextBoxMeditationGain"
        Me.TextBoxMeditationGain.NumericValue = 10
        Me.TextBoxMeditationGain.NumericValueInteger = 10
        Me.TextBoxMeditationGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxMeditationGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxMeditationGain.RoundingStep = 0.1
        Me.TextBoxMeditationGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxMeditationGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxMeditationGain.SuppressZeros = True
        Me.TextBoxMeditationGain.TabIndex = 134
        Me.TextBoxMeditationGain.Text = "10"
        Me.TextBoxMeditationGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAttentionGain
        '
        Me.TextBoxAttentionGain.ArrowsIncrement = 0.1
        Me.TextBoxAttentionGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAttentionGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAttentionGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAttentionGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAttentionGain.Decimals = 1
        Me.TextBoxAttentionGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttentionGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAttentionGain.Increment = 0.02
        Me.TextBoxAttentionGain.Location = New System.Drawing.Point(152, 87)
        Me.TextBoxAttentionGain.MaxValue = 9999
        Me.TextBoxAttentionGain.MinValue = 0.1
        Me.TextBoxAttentionGain.Name = "TextBoxAttentionGain"
        Me.TextBoxAttentionGain.NumericValue = 10
        Me.TextBoxAttentionGain.NumericValueInteger = 10
        Me.TextBoxAttentionGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAttentionGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAttentionGain.RoundingStep = 0.1
        Me.TextBoxAttentionGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAttentionGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAttentionGain.SuppressZeros = True
        Me.TextBoxAttentionGain.TabIndex = 133
        Me.TextBoxAttentionGain.Text = "10"
        Me.TextBoxAttentionGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSignalGain
        '
        Me.TextBoxSignalGain.ArrowsIncrement = 0.1
        Me.TextBoxSignalGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxSignalGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxSignalGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSignalGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSignalGain.Decimals = 1
        Me.TextBoxSignalGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignalGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSignalGain.Increment = 0.02
        Me.TextBoxSignalGain.Location = New System.Drawing.Point(152, 67)
        Me.TextBoxSignalGain.MaxValue = 9999
        Me.TextBoxSignalGain.MinValue = 0.1
        Me.TextBoxSignalGain.Name = "TextBoxSignalGain"
        Me.TextBoxSignalGain.NumericValue = 1
        Me.TextBoxSignalGain.NumericValueInteger = 1
        Me.TextBoxSignalGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxSignalGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxSignalGain.RoundingStep = 0.1
        Me.TextBoxSignalGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxSignalGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxSignalGain.SuppressZeros = True
        Me.TextBoxSignalGain.TabIndex = 132
        Me.TextBoxSignalGain.Text = "1"
        Me.TextBoxSignalGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRawGain
        '
        Me.TextBoxRawGain.ArrowsIncrement = 0.1
        Me.TextBoxRawGain.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxRawGain.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxRawGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRawGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRawGain.Decimals = 1
        Me.TextBoxRawGain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRawGain.ForeColor = System.Drawing.Color.Black
        Me.TextBoxRawGain.Increment = 0.02
        Me.TextBoxRawGain.Location = New System.Drawing.Point(152, 47)
        Me.TextBoxRawGain.MaxValue = 9999
        Me.TextBoxRawGain.MinValue = 0.1
        Me.TextBoxRawGain.Name = "TextBoxRawGain"
        Me.TextBoxRawGain.NumericValue = 1
        Me.TextBoxRawGain.NumericValueInteger = 1
        Me.TextBoxRawGain.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxRawGain.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxRawGain.RoundingStep = 0.1
        Me.TextBoxRawGain.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxRawGain.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxRawGain.SuppressZeros = True
        Me.TextBoxRawGain.TabIndex = 131
        Me.TextBoxRawGain.Text = "1"
        Me.TextBoxRawGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma2
        '
        Me.TextBoxGamma2.ArrowsIncrement = 0
        Me.TextBoxGamma2.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma2.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma2.Increment = 0
        Me.TextBoxGamma2.Location = New System.Drawing.Point(70, 287)
        Me.TextBoxGamma2.MaxValue = 99999999
        Me.TextBoxGamma2.MinValue = -99999999
        Me.TextBoxGamma2.Name = "TextBoxGamma2"
        Me.TextBoxGamma2.NumericValue = 0
        Me.TextBoxGamma2.ReadOnly = True
        Me.TextBoxGamma2.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma2.RoundingStep = 0
        Me.TextBoxGamma2.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma2.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxGamma2.SuppressZeros = True
        Me.TextBoxGamma2.TabIndex = 130
        Me.TextBoxGamma2.Text = "0"
        Me.TextBoxGamma2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGamma1
        '
        Me.TextBoxGamma1.ArrowsIncrement = 0
        Me.TextBoxGamma1.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxGamma1.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxGamma1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxGamma1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGamma1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGamma1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGamma1.Increment = 0
        Me.TextBoxGamma1.Location = New System.Drawing.Point(70, 267)
        Me.TextBoxGamma1.MaxValue = 99999999
        Me.TextBoxGamma1.MinValue = -99999999
        Me.TextBoxGamma1.Name = "TextBoxGamma1"
        Me.TextBoxGamma1.NumericValue = 0
        Me.TextBoxGamma1.ReadOnly = True
        Me.TextBoxGamma1.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxGamma1.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxGamma1.RoundingStep = 0
        Me.TextBoxGamma1.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxGamma1.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxGamma1.SuppressZeros = True
        Me.TextBoxGamma1.TabIndex = 129
        Me.TextBoxGamma1.Text = "0"
        Me.TextBoxGamma1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta2
        '
        Me.TextBoxBeta2.ArrowsIncrement = 0
        Me.TextBoxBeta2.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta2.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta2.Increment = 0
        Me.TextBoxBeta2.Location = New System.Drawing.Point(70, 247)
        Me.TextBoxBeta2.MaxValue = 99999999
        Me.TextBoxBeta2.MinValue = -99999999
        Me.TextBoxBeta2.Name = "TextBoxBeta2"
        Me.TextBoxBeta2.NumericValue = 0
        Me.TextBoxBeta2.ReadOnly = True
        Me.TextBoxBeta2.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta2.RoundingStep = 0
        Me.TextBoxBeta2.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta2.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxBeta2.SuppressZeros = True
        Me.TextBoxBeta2.TabIndex = 128
        Me.TextBoxBeta2.Text = "0"
        Me.TextBoxBeta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBeta1
        '
        Me.TextBoxBeta1.ArrowsIncrement = 0
        Me.TextBoxBeta1.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxBeta1.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxBeta1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBeta1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBeta1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeta1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeta1.Increment = 0
        Me.TextBoxBeta1.Location = New System.Drawing.Point(70, 227)
        Me.TextBoxBeta1.MaxValue = 99999999
        Me.TextBoxBeta1.MinValue = -99999999
        Me.TextBoxBeta1.Name = "TextBoxBeta1"
        Me.TextBoxBeta1.NumericValue = 0
        Me.TextBoxBeta1.ReadOnly = True
        Me.TextBoxBeta1.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxBeta1.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxBeta1.RoundingStep = 0
        Me.TextBoxBeta1.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxBeta1.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxBeta1.SuppressZeros = True
        Me.TextBoxBeta1.TabIndex = 127
        Me.TextBoxBeta1.Text = "0"
        Me.TextBoxBeta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha2
        '
        Me.TextBoxAlpha2.ArrowsIncrement = 0
        Me.TextBoxAlpha2.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha2.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha2.Increment = 0
        Me.TextBoxAlpha2.Location = New System.Drawing.Point(70, 207)
        Me.TextBoxAlpha2.MaxValue = 99999999
        Me.TextBoxAlpha2.MinValue = -99999999
        Me.TextBoxAlpha2.Name = "TextBoxAlpha2"
        Me.TextBoxAlpha2.NumericValue = 0
        Me.TextBoxAlpha2.ReadOnly = True
        Me.TextBoxAlpha2.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha2.RoundingStep = 0
        Me.TextBoxAlpha2.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha2.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAlpha2.SuppressZeros = True
        Me.TextBoxAlpha2.TabIndex = 126
        Me.TextBoxAlpha2.Text = "0"
        Me.TextBoxAlpha2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAlpha1
        '
        Me.TextBoxAlpha1.ArrowsIncrement = 0
        Me.TextBoxAlpha1.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAlpha1.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAlpha1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAlpha1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAlpha1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAlpha1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlpha1.Increment = 0
        Me.TextBoxAlpha1.Location = New System.Drawing.Point(70, 187)
        Me.TextBoxAlpha1.MaxValue = 99999999
        Me.TextBoxAlpha1.MinValue = -99999999
        Me.TextBoxAlpha1.Name = "TextBoxAlpha1"
        Me.TextBoxAlpha1.NumericValue = 0
        Me.TextBoxAlpha1.ReadOnly = True
        Me.TextBoxAlpha1.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAlpha1.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAlpha1.RoundingStep = 0
        Me.TextBoxAlpha1.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAlpha1.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAlpha1.SuppressZeros = True
        Me.TextBoxAlpha1.TabIndex = 125
        Me.TextBoxAlpha1.Text = "0"
        Me.TextBoxAlpha1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTheta
        '
        Me.TextBoxTheta.ArrowsIncrement = 0
        Me.TextBoxTheta.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxTheta.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxTheta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxTheta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTheta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTheta.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTheta.Increment = 0
        Me.TextBoxTheta.Location = New System.Drawing.Point(70, 167)
        Me.TextBoxTheta.MaxValue = 99999999
        Me.TextBoxTheta.MinValue = -99999999
        Me.TextBoxTheta.Name = "TextBoxTheta"
        Me.TextBoxTheta.NumericValue = 0
        Me.TextBoxTheta.ReadOnly = True
        Me.TextBoxTheta.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxTheta.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxTheta.RoundingStep = 0
        Me.TextBoxTheta.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxTheta.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxTheta.SuppressZeros = True
        Me.TextBoxTheta.TabIndex = 124
        Me.TextBoxTheta.Text = "0"
        Me.TextBoxTheta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDelta
        '
        Me.TextBoxDelta.ArrowsIncrement = 0
        Me.TextBoxDelta.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxDelta.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxDelta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDelta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDelta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDelta.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDelta.Increment = 0
        Me.TextBoxDelta.Location = New System.Drawing.Point(70, 147)
        Me.TextBoxDelta.MaxValue = 99999999
        Me.TextBoxDelta.MinValue = -99999999
        Me.TextBoxDelta.Name = "TextBoxDelta"
        Me.TextBoxDelta.NumericValue = 0
        Me.TextBoxDelta.ReadOnly = True
        Me.TextBoxDelta.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxDelta.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxDelta.RoundingStep = 0
        Me.TextBoxDelta.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxDelta.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxDelta.SuppressZeros = True
        Me.TextBoxDelta.TabIndex = 123
        Me.TextBoxDelta.Text = "0"
        Me.TextBoxDelta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxFocus
        '
        Me.TextBoxFocus.ArrowsIncrement = 0
        Me.TextBoxFocus.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxFocus.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxFocus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxFocus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFocus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFocus.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFocus.Increment = 0
        Me.TextBoxFocus.Location = New System.Drawing.Point(70, 127)
        Me.TextBoxFocus.MaxValue = 99999999
        Me.TextBoxFocus.MinValue = -99999999
        Me.TextBoxFocus.Name = "TextBoxFocus"
        Me.TextBoxFocus.NumericValue = 0
        Me.TextBoxFocus.ReadOnly = True
        Me.TextBoxFocus.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxFocus.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxFocus.RoundingStep = 0
        Me.TextBoxFocus.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxFocus.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxFocus.SuppressZeros = True
        Me.TextBoxFocus.TabIndex = 122
        Me.TextBoxFocus.Text = "0"
        Me.TextBoxFocus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMeditation
        '
        Me.TextBoxMeditation.ArrowsIncrement = 0
        Me.TextBoxMeditation.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxMeditation.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxMeditation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMeditation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMeditation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMeditation.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMeditation.Increment = 0
        Me.TextBoxMeditation.Location = New System.Drawing.Point(70, 107)
        Me.TextBoxMeditation.MaxValue = 99999999
        Me.TextBoxMeditation.MinValue = -99999999
        Me.TextBoxMeditation.Name = "TextBoxMeditation"
        Me.TextBoxMeditation.NumericValue = 0
        Me.TextBoxMeditation.ReadOnly = True
        Me.TextBoxMeditation.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxMeditation.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxMeditation.RoundingStep = 0
        Me.TextBoxMeditation.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxMeditation.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxMeditation.SuppressZeros = True
        Me.TextBoxMeditation.TabIndex = 121
        Me.TextBoxMeditation.Text = "0"
        Me.TextBoxMeditation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxAttention
        '
        Me.TextBoxAttention.ArrowsIncrement = 0
        Me.TextBoxAttention.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxAttention.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxAttention.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAttention.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAttention.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAttention.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAttention.Increment = 0
        Me.TextBoxAttention.Location = New System.Drawing.Point(70, 87)
        Me.TextBoxAttention.MaxValue = 99999999
        Me.TextBoxAttention.MinValue = -99999999
        Me.TextBoxAttention.Name = "TextBoxAttention"
        Me.TextBoxAttention.NumericValue = 0
        Me.TextBoxAttention.ReadOnly = True
        Me.TextBoxAttention.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxAttention.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxAttention.RoundingStep = 0
        Me.TextBoxAttention.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxAttention.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxAttention.SuppressZeros = True
        Me.TextBoxAttention.TabIndex = 120
        Me.TextBoxAttention.Text = "0"
        Me.TextBoxAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSignal
        '
        Me.TextBoxSignal.ArrowsIncrement = 0
        Me.TextBoxSignal.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxSignal.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxSignal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSignal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSignal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignal.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSignal.Increment = 0
        Me.TextBoxSignal.Location = New System.Drawing.Point(70, 67)
        Me.TextBoxSignal.MaxValue = 99999999
        Me.TextBoxSignal.MinValue = -99999999
        Me.TextBoxSignal.Name = "TextBoxSignal"
        Me.TextBoxSignal.NumericValue = 0
        Me.TextBoxSignal.ReadOnly = True
        Me.TextBoxSignal.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxSignal.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxSignal.RoundingStep = 0
        Me.TextBoxSignal.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxSignal.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxSignal.SuppressZeros = True
        Me.TextBoxSignal.TabIndex = 119
        Me.TextBoxSignal.Text = "0"
        Me.TextBoxSignal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxraw
        '
        Me.TextBoxraw.ArrowsIncrement = 0
        Me.TextBoxraw.BackColor = System.Drawing.Color.MintCream
        Me.TextBoxraw.BackColor_Over = System.Drawing.Color.Moccasin
        Me.TextBoxraw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxraw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxraw.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxraw.ForeColor = System.Drawing.Color.Black
        Me.TextBoxraw.Increment = 0
        Me.TextBoxraw.Location = New System.Drawing.Point(70, 47)
        Me.TextBoxraw.MaxValue = 99999999
        Me.TextBoxraw.MinValue = -99999999
        Me.TextBoxraw.Name = "TextBoxraw"
        Me.TextBoxraw.NumericValue = 0
        Me.TextBoxraw.ReadOnly = True
        Me.TextBoxraw.RectangleColor = System.Drawing.Color.PowderBlue
        Me.TextBoxraw.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.TextBoxraw.RoundingStep = 0
        Me.TextBoxraw.ShadowColor = System.Drawing.Color.LightGray
        Me.TextBoxraw.Size = New System.Drawing.Size(69, 15)
        Me.TextBoxraw.SuppressZeros = True
        Me.TextBoxraw.TabIndex = 118
        Me.TextBoxraw.Text = "0"
        Me.TextBoxraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBarAlpha2
        '
        Me.ProgressBarAlpha2.Location = New System.Drawing.Point(507, 340)
        Me.ProgressBarAlpha2.Maximum = 1000
        Me.ProgressBarAlpha2.Name = "ProgressBarAlpha2"
        Me.ProgressBarAlpha2.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarAlpha2.TabIndex = 81
        '
        'ProgressBarBeta1
        '
        Me.ProgressBarBeta1.Location = New System.Drawing.Point(507, 360)
        Me.ProgressBarBeta1.Maximum = 1000
        Me.ProgressBarBeta1.Name = "ProgressBarBeta1"
        Me.ProgressBarBeta1.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarBeta1.TabIndex = 82
        '
        'ProgressBarBeta2
        '
        Me.ProgressBarBeta2.Location = New System.Drawing.Point(507, 380)
        Me.ProgressBarBeta2.Maximum = 1000
        Me.ProgressBarBeta2.Name = "ProgressBarBeta2"
        Me.ProgressBarBeta2.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarBeta2.TabIndex = 83
        '
        'ProgressBarGamma1
        '
        Me.ProgressBarGamma1.Location = New System.Drawing.Point(507, 400)
        Me.ProgressBarGamma1.Maximum = 1000
        Me.ProgressBarGamma1.Name = "ProgressBarGamma1"
        Me.ProgressBarGamma1.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarGamma1.TabIndex = 84
        '
        'ProgressBarGamma2
        '
        Me.ProgressBarGamma2.Location = New System.Drawing.Point(507, 420)
        Me.ProgressBarGamma2.Maximum = 1000
        Me.ProgressBarGamma2.Name = "ProgressBarGamma2"
        Me.ProgressBarGamma2.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarGamma2.TabIndex = 85
        '
        'ProgressBarAlpha1
        '
        Me.ProgressBarAlpha1.Location = New System.Drawing.Point(507, 320)
        Me.ProgressBarAlpha1.Maximum = 1000
        Me.ProgressBarAlpha1.Name = "ProgressBarAlpha1"
        Me.ProgressBarAlpha1.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarAlpha1.TabIndex = 80
        '
        'ProgressBarTheta
        '
        Me.ProgressBarTheta.Location = New System.Drawing.Point(507, 300)
        Me.ProgressBarTheta.Maximum = 1000
        Me.ProgressBarTheta.Name = "ProgressBarTheta"
        Me.ProgressBarTheta.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarTheta.TabIndex = 79
        '
        'ProgressBarDelta
        '
        Me.ProgressBarDelta.Location = New System.Drawing.Point(507, 280)
        Me.ProgressBarDelta.Maximum = 1000
        Me.ProgressBarDelta.Name = "ProgressBarDelta"
        Me.ProgressBarDelta.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarDelta.TabIndex = 78
        '
        'ProgressBarFocus
        '
        Me.ProgressBarFocus.Location = New System.Drawing.Point(507, 260)
        Me.ProgressBarFocus.Maximum = 1000
        Me.ProgressBarFocus.Name = "ProgressBarFocus"
        Me.ProgressBarFocus.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarFocus.TabIndex = 89
        '
        'ProgressBarMeditation
        '
        Me.ProgressBarMeditation.Location = New System.Drawing.Point(507, 240)
        Me.ProgressBarMeditation.Maximum = 1000
        Me.ProgressBarMeditation.Name = "ProgressBarMeditation"
        Me.ProgressBarMeditation.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarMeditation.TabIndex = 88
        '
        'ProgressBarSignal
        '
        Me.ProgressBarSignal.Location = New System.Drawing.Point(507, 200)
        Me.ProgressBarSignal.Maximum = 1000
        Me.ProgressBarSignal.Name = "ProgressBarSignal"
        Me.ProgressBarSignal.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarSignal.TabIndex = 158
        '
        'ProgressBarRaw
        '
        Me.ProgressBarRaw.Location = New System.Drawing.Point(507, 180)
        Me.ProgressBarRaw.Maximum = 1000
        Me.ProgressBarRaw.Name = "ProgressBarRaw"
        Me.ProgressBarRaw.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarRaw.TabIndex = 157
        '
        'ProgressBarAttention
        '
        Me.ProgressBarAttention.Location = New System.Drawing.Point(507, 220)
        Me.ProgressBarAttention.Maximum = 1000
        Me.ProgressBarAttention.Name = "ProgressBarAttention"
        Me.ProgressBarAttention.Size = New System.Drawing.Size(188, 16)
        Me.ProgressBarAttention.TabIndex = 156
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(507, 57)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 116)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 160
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(703, 450)
        Me.Controls.Add(Me.ProgressBarSignal)
        Me.Controls.Add(Me.ProgressBarRaw)
        Me.Controls.Add(Me.ProgressBarAttention)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ProgressBarFocus)
        Me.Controls.Add(Me.ProgressBarMeditation)
        Me.Controls.Add(Me.ProgressBarGamma2)
        Me.Controls.Add(Me.ProgressBarGamma1)
        Me.Controls.Add(Me.ProgressBarBeta2)
        Me.Controls.Add(Me.ProgressBarBeta1)
        Me.Controls.Add(Me.ProgressBarAlpha2)
        Me.Controls.Add(Me.ProgressBarAlpha1)
        Me.Controls.Add(Me.ProgressBarTheta)
        Me.Controls.Add(Me.ProgressBarDelta)
        Me.Controls.Add(Me.GroupBox_DataManager)
        Me.Controls.Add(Me.GroupBox_ConnectionControls)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0
        Me.Text = "la"
        Me.GroupBox_ConnectionControls.ResumeLayout(False)
        Me.GroupBox_ConnectionControls.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox_DataManager.ResumeLayout(False)
        Me.GroupBox_DataManager.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
