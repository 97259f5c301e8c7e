<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DONATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gbINI = New System.Windows.Forms.GroupBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.tbScreenPercentage = New System.Windows.Forms.TextBox()
        Me.lblScreenPercentage = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.rbAllowPerFrameYieldF = New System.Windows.Forms.RadioButton()
        Me.rbAllowPerFrameYieldT = New System.Windows.Forms.RadioButton()
        Me.lblAllowPerFrameYield = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.rbAllowPerFrameSleepF = New System.Windows.Forms.RadioButton()
        Me.rbAllowPerFrameSleepT = New System.Windows.Forms.RadioButton()
        Me.lblAllowPerFrameSleep = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.rbbAllowFracturedDamageF = New System.Windows.Forms.RadioButton()
        Me.rbbAllowFracturedDamageT = New System.Windows.Forms.RadioButton()
        Me.lblbAllowFracturedDamage = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.rbAllowApexClothF = New System.Windows.Forms.RadioButton()
        Me.rbAllowApexClothT = New System.Windows.Forms.RadioButton()
        Me.lblAllowApexCloth = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.tbMaxAnisotropy = New System.Windows.Forms.TextBox()
        Me.lblMaxAnisotropy = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.tbMaxDrawDistanceScale = New System.Windows.Forms.TextBox()
        Me.lblMaxDrawDistanceScale = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.tbMaxFilterBlurSampleCount = New System.Windows.Forms.TextBox()
        Me.lblMaxFilterBlurSampleCount = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.rbAllowImageReflectionShadowingF = New System.Windows.Forms.RadioButton()
        Me.rbAllowImageReflectionShadowingT = New System.Windows.Forms.RadioButton()
        Me.lblAllowImageReflectionShadowing = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.rbAllowImageReflectionsF = New System.Windows.Forms.RadioButton()
        Me.rbAllowImageReflectionsT = New System.Windows.Forms.RadioButton()
        Me.lblAllowImageReflections = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.rbAllowSubsurfaceScatteringF = New System.Windows.Forms.RadioButton()
        Me.rbAllowSubsurfaceScatteringT = New System.Windows.Forms.RadioButton()
        Me.lblAllowSubsurfaceScattering = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.rbAllowRadialBlurF = New System.Windows.Forms.RadioButton()
        Me.rbAllowRadialBlurT = New System.Windows.Forms.RadioButton()
        Me.lblAllowRadialBlur = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.rbOneFrameThreadLagF = New System.Windows.Forms.RadioButton()
        Me.rbOneFrameThreadLagT = New System.Windows.Forms.RadioButton()
        Me.lblOneFrameThreadLag = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.rbFloatingPointRenderTargetsF = New System.Windows.Forms.RadioButton()
        Me.rbFloatingPointRenderTargetsT = New System.Windows.Forms.RadioButton()
        Me.lblFloatingPointRenderTargets = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.rbFogVolumesF = New System.Windows.Forms.RadioButton()
        Me.rbFogVolumesT = New System.Windows.Forms.RadioButton()
        Me.lblFogVolumes = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.rbSpeedTreeFrondsF = New System.Windows.Forms.RadioButton()
        Me.rbSpeedTreeFrondsT = New System.Windows.Forms.RadioButton()
        Me.lblSpeedTreeFronds = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.rbSpeedTreeLeavesF = New System.Windows.Forms.RadioButton()
        Me.rbSpeedTreeLeavesT = New System.Windows.Forms.RadioButton()
        Me.lblSpeedTreeLeaves = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rbFilteredDistortionF = New System.Windows.Forms.RadioButton()
        Me.rbFilteredDistortionT = New System.Windows.Forms.RadioButton()
        Me.lblFilteredDistortion = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rbDistortionF = New System.Windows.Forms.RadioButton()
        Me.rbDistortionT = New System.Windows.Forms.RadioButton()
        Me.lblDistortion = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rbDirectionalLightmapsF = New System.Windows.Forms.RadioButton()
        Me.rbDirectionalLightmapsT = New System.Windows.Forms.RadioButton()
        Me.lblDirectionalLightmaps = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rbSHSecondaryLightingF = New System.Windows.Forms.RadioButton()
        Me.rbSHSecondaryLightingT = New System.Windows.Forms.RadioButton()
        Me.lblSHSecondaryLighting = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbCompositeDynamicLightsF = New System.Windows.Forms.RadioButton()
        Me.rbCompositeDynamicLightsT = New System.Windows.Forms.RadioButton()
        Me.lblCompositeDynamicLights = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbLightEnvironmentShadowsF = New System.Windows.Forms.RadioButton()
        Me.rbLightEnvironmentShadowsT = New System.Windows.Forms.RadioButton()
        Me.lblLightEnvironmentShadows = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbDynamicLightsF = New System.Windows.Forms.RadioButton()
        Me.rbDynamicLightsT = New System.Windows.Forms.RadioButton()
        Me.lblDynamicLights = New System.Windows.Forms.Label()
        Me.tbOutput = New System.Windows.Forms.TextBox()
        Me.btnOutput = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.llBELVILOR = New System.Windows.Forms.LinkLabel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbINI.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.DONATEToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1118, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem, Me.LowestToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.DefaultToolStripMenuItem.Text = "Default"
        '
        'LowestToolStripMenuItem
        '
        Me.LowestToolStripMenuItem.Name = "LowestToolStripMenuItem"
        Me.LowestToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.LowestToolStripMenuItem.Text = "Lowest"
        '
        'DONATEToolStripMenuItem
        '
        Me.DONATEToolStripMenuItem.BackColor = System.Drawing.Color.Firebrick
        Me.DONATEToolStripMenuItem.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DONATEToolStripMenuItem.Name = "DONATEToolStripMenuItem"
        Me.DONATEToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.DONATEToolStripMenuItem.Text = "DONATE"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.rocketleagueWORD300
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 112)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'gbINI
        '
        Me.gbINI.Controls.Add(Me.Panel24)
        Me.gbINI.Controls.Add(Me.lblScreenPercentage)
        Me.gbINI.Controls.Add(Me.Panel23)
        Me.gbINI.Controls.Add(Me.lblAllowPerFrameYield)
        Me.gbINI.Controls.Add(Me.Panel22)
        Me.gbINI.Controls.Add(Me.lblAllowPerFrameSleep)
        Me.gbINI.Controls.Add(Me.Panel21)
        Me.gbINI.Controls.Add(Me.lblbAllowFracturedDamage)
        Me.gbINI.Controls.Add(Me.Panel20)
        Me.gbINI.Controls.Add(Me.lblAllowApexCloth)
        Me.gbINI.Controls.Add(Me.Panel19)
        Me.gbINI.Controls.Add(Me.lblMaxAnisotropy)
        Me.gbINI.Controls.Add(Me.Panel18)
        Me.gbINI.Controls.Add(Me.lblMaxDrawDistanceScale)
        Me.gbINI.Controls.Add(Me.Panel17)
        Me.gbINI.Controls.Add(Me.lblMaxFilterBlurSampleCount)
        Me.gbINI.Controls.Add(Me.Panel16)
        Me.gbINI.Controls.Add(Me.lblAllowImageReflectionShadowing)
        Me.gbINI.Controls.Add(Me.Panel15)
        Me.gbINI.Controls.Add(Me.lblAllowImageReflections)
        Me.gbINI.Controls.Add(Me.Panel14)
        Me.gbINI.Controls.Add(Me.lblAllowSubsurfaceScattering)
        Me.gbINI.Controls.Add(Me.Panel13)
        Me.gbINI.Controls.Add(Me.lblAllowRadialBlur)
        Me.gbINI.Controls.Add(Me.Panel12)
        Me.gbINI.Controls.Add(Me.lblOneFrameThreadLag)
        Me.gbINI.Controls.Add(Me.Panel11)
        Me.gbINI.Controls.Add(Me.lblFloatingPointRenderTargets)
        Me.gbINI.Controls.Add(Me.Panel10)
        Me.gbINI.Controls.Add(Me.lblFogVolumes)
        Me.gbINI.Controls.Add(Me.Panel9)
        Me.gbINI.Controls.Add(Me.lblSpeedTreeFronds)
        Me.gbINI.Controls.Add(Me.Panel8)
        Me.gbINI.Controls.Add(Me.lblSpeedTreeLeaves)
        Me.gbINI.Controls.Add(Me.Panel7)
        Me.gbINI.Controls.Add(Me.lblFilteredDistortion)
        Me.gbINI.Controls.Add(Me.Panel6)
        Me.gbINI.Controls.Add(Me.lblDistortion)
        Me.gbINI.Controls.Add(Me.Panel5)
        Me.gbINI.Controls.Add(Me.lblDirectionalLightmaps)
        Me.gbINI.Controls.Add(Me.Panel4)
        Me.gbINI.Controls.Add(Me.lblSHSecondaryLighting)
        Me.gbINI.Controls.Add(Me.Panel3)
        Me.gbINI.Controls.Add(Me.lblCompositeDynamicLights)
        Me.gbINI.Controls.Add(Me.Panel2)
        Me.gbINI.Controls.Add(Me.lblLightEnvironmentShadows)
        Me.gbINI.Controls.Add(Me.Panel1)
        Me.gbINI.Controls.Add(Me.lblDynamicLights)
        Me.gbINI.Location = New System.Drawing.Point(12, 145)
        Me.gbINI.Name = "gbINI"
        Me.gbINI.Size = New System.Drawing.Size(300, 607)
        Me.gbINI.TabIndex = 2
        Me.gbINI.TabStop = False
        Me.gbINI.Text = "TASystemSettings.ini"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.tbScreenPercentage)
        Me.Panel24.Location = New System.Drawing.Point(167, 571)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(127, 24)
        Me.Panel24.TabIndex = 54
        '
        'tbScreenPercentage
        '
        Me.tbScreenPercentage.Location = New System.Drawing.Point(3, 1)
        Me.tbScreenPercentage.Name = "tbScreenPercentage"
        Me.tbScreenPercentage.Size = New System.Drawing.Size(72, 20)
        Me.tbScreenPercentage.TabIndex = 0
        '
        'lblScreenPercentage
        '
        Me.lblScreenPercentage.AutoSize = True
        Me.lblScreenPercentage.Location = New System.Drawing.Point(8, 575)
        Me.lblScreenPercentage.Name = "lblScreenPercentage"
        Me.lblScreenPercentage.Size = New System.Drawing.Size(96, 13)
        Me.lblScreenPercentage.TabIndex = 55
        Me.lblScreenPercentage.Text = "ScreenPercentage"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.rbAllowPerFrameYieldF)
        Me.Panel23.Controls.Add(Me.rbAllowPerFrameYieldT)
        Me.Panel23.Location = New System.Drawing.Point(167, 547)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(127, 24)
        Me.Panel23.TabIndex = 52
        '
        'rbAllowPerFrameYieldF
        '
        Me.rbAllowPerFrameYieldF.AutoSize = True
        Me.rbAllowPerFrameYieldF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowPerFrameYieldF.Name = "rbAllowPerFrameYieldF"
        Me.rbAllowPerFrameYieldF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowPerFrameYieldF.TabIndex = 7
        Me.rbAllowPerFrameYieldF.TabStop = True
        Me.rbAllowPerFrameYieldF.Text = "False"
        Me.rbAllowPerFrameYieldF.UseVisualStyleBackColor = True
        '
        'rbAllowPerFrameYieldT
        '
        Me.rbAllowPerFrameYieldT.AutoSize = True
        Me.rbAllowPerFrameYieldT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowPerFrameYieldT.Name = "rbAllowPerFrameYieldT"
        Me.rbAllowPerFrameYieldT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowPerFrameYieldT.TabIndex = 6
        Me.rbAllowPerFrameYieldT.TabStop = True
        Me.rbAllowPerFrameYieldT.Text = "True"
        Me.rbAllowPerFrameYieldT.UseVisualStyleBackColor = True
        '
        'lblAllowPerFrameYield
        '
        Me.lblAllowPerFrameYield.AutoSize = True
        Me.lblAllowPerFrameYield.Location = New System.Drawing.Point(8, 551)
        Me.lblAllowPerFrameYield.Name = "lblAllowPerFrameYield"
        Me.lblAllowPerFrameYield.Size = New System.Drawing.Size(100, 13)
        Me.lblAllowPerFrameYield.TabIndex = 53
        Me.lblAllowPerFrameYield.Text = "AllowPerFrameYield"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.rbAllowPerFrameSleepF)
        Me.Panel22.Controls.Add(Me.rbAllowPerFrameSleepT)
        Me.Panel22.Location = New System.Drawing.Point(167, 523)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(127, 24)
        Me.Panel22.TabIndex = 50
        '
        'rbAllowPerFrameSleepF
        '
        Me.rbAllowPerFrameSleepF.AutoSize = True
        Me.rbAllowPerFrameSleepF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowPerFrameSleepF.Name = "rbAllowPerFrameSleepF"
        Me.rbAllowPerFrameSleepF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowPerFrameSleepF.TabIndex = 7
        Me.rbAllowPerFrameSleepF.TabStop = True
        Me.rbAllowPerFrameSleepF.Text = "False"
        Me.rbAllowPerFrameSleepF.UseVisualStyleBackColor = True
        '
        'rbAllowPerFrameSleepT
        '
        Me.rbAllowPerFrameSleepT.AutoSize = True
        Me.rbAllowPerFrameSleepT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowPerFrameSleepT.Name = "rbAllowPerFrameSleepT"
        Me.rbAllowPerFrameSleepT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowPerFrameSleepT.TabIndex = 6
        Me.rbAllowPerFrameSleepT.TabStop = True
        Me.rbAllowPerFrameSleepT.Text = "True"
        Me.rbAllowPerFrameSleepT.UseVisualStyleBackColor = True
        '
        'lblAllowPerFrameSleep
        '
        Me.lblAllowPerFrameSleep.AutoSize = True
        Me.lblAllowPerFrameSleep.Location = New System.Drawing.Point(8, 527)
        Me.lblAllowPerFrameSleep.Name = "lblAllowPerFrameSleep"
        Me.lblAllowPerFrameSleep.Size = New System.Drawing.Size(104, 13)
        Me.lblAllowPerFrameSleep.TabIndex = 51
        Me.lblAllowPerFrameSleep.Text = "AllowPerFrameSleep"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.rbbAllowFracturedDamageF)
        Me.Panel21.Controls.Add(Me.rbbAllowFracturedDamageT)
        Me.Panel21.Location = New System.Drawing.Point(167, 499)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(127, 24)
        Me.Panel21.TabIndex = 48
        '
        'rbbAllowFracturedDamageF
        '
        Me.rbbAllowFracturedDamageF.AutoSize = True
        Me.rbbAllowFracturedDamageF.Location = New System.Drawing.Point(63, 3)
        Me.rbbAllowFracturedDamageF.Name = "rbbAllowFracturedDamageF"
        Me.rbbAllowFracturedDamageF.Size = New System.Drawing.Size(50, 17)
        Me.rbbAllowFracturedDamageF.TabIndex = 7
        Me.rbbAllowFracturedDamageF.TabStop = True
        Me.rbbAllowFracturedDamageF.Text = "False"
        Me.rbbAllowFracturedDamageF.UseVisualStyleBackColor = True
        '
        'rbbAllowFracturedDamageT
        '
        Me.rbbAllowFracturedDamageT.AutoSize = True
        Me.rbbAllowFracturedDamageT.Location = New System.Drawing.Point(3, 3)
        Me.rbbAllowFracturedDamageT.Name = "rbbAllowFracturedDamageT"
        Me.rbbAllowFracturedDamageT.Size = New System.Drawing.Size(47, 17)
        Me.rbbAllowFracturedDamageT.TabIndex = 6
        Me.rbbAllowFracturedDamageT.TabStop = True
        Me.rbbAllowFracturedDamageT.Text = "True"
        Me.rbbAllowFracturedDamageT.UseVisualStyleBackColor = True
        '
        'lblbAllowFracturedDamage
        '
        Me.lblbAllowFracturedDamage.AutoSize = True
        Me.lblbAllowFracturedDamage.Location = New System.Drawing.Point(8, 503)
        Me.lblbAllowFracturedDamage.Name = "lblbAllowFracturedDamage"
        Me.lblbAllowFracturedDamage.Size = New System.Drawing.Size(123, 13)
        Me.lblbAllowFracturedDamage.TabIndex = 49
        Me.lblbAllowFracturedDamage.Text = "bAllowFracturedDamage"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.rbAllowApexClothF)
        Me.Panel20.Controls.Add(Me.rbAllowApexClothT)
        Me.Panel20.Location = New System.Drawing.Point(167, 475)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(127, 24)
        Me.Panel20.TabIndex = 46
        '
        'rbAllowApexClothF
        '
        Me.rbAllowApexClothF.AutoSize = True
        Me.rbAllowApexClothF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowApexClothF.Name = "rbAllowApexClothF"
        Me.rbAllowApexClothF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowApexClothF.TabIndex = 7
        Me.rbAllowApexClothF.TabStop = True
        Me.rbAllowApexClothF.Text = "False"
        Me.rbAllowApexClothF.UseVisualStyleBackColor = True
        '
        'rbAllowApexClothT
        '
        Me.rbAllowApexClothT.AutoSize = True
        Me.rbAllowApexClothT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowApexClothT.Name = "rbAllowApexClothT"
        Me.rbAllowApexClothT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowApexClothT.TabIndex = 6
        Me.rbAllowApexClothT.TabStop = True
        Me.rbAllowApexClothT.Text = "True"
        Me.rbAllowApexClothT.UseVisualStyleBackColor = True
        '
        'lblAllowApexCloth
        '
        Me.lblAllowApexCloth.AutoSize = True
        Me.lblAllowApexCloth.Location = New System.Drawing.Point(8, 479)
        Me.lblAllowApexCloth.Name = "lblAllowApexCloth"
        Me.lblAllowApexCloth.Size = New System.Drawing.Size(80, 13)
        Me.lblAllowApexCloth.TabIndex = 47
        Me.lblAllowApexCloth.Text = "AllowApexCloth"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.tbMaxAnisotropy)
        Me.Panel19.Location = New System.Drawing.Point(167, 451)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(127, 24)
        Me.Panel19.TabIndex = 44
        '
        'tbMaxAnisotropy
        '
        Me.tbMaxAnisotropy.Location = New System.Drawing.Point(3, 1)
        Me.tbMaxAnisotropy.Name = "tbMaxAnisotropy"
        Me.tbMaxAnisotropy.Size = New System.Drawing.Size(72, 20)
        Me.tbMaxAnisotropy.TabIndex = 0
        '
        'lblMaxAnisotropy
        '
        Me.lblMaxAnisotropy.AutoSize = True
        Me.lblMaxAnisotropy.Location = New System.Drawing.Point(8, 455)
        Me.lblMaxAnisotropy.Name = "lblMaxAnisotropy"
        Me.lblMaxAnisotropy.Size = New System.Drawing.Size(76, 13)
        Me.lblMaxAnisotropy.TabIndex = 45
        Me.lblMaxAnisotropy.Text = "MaxAnisotropy"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.tbMaxDrawDistanceScale)
        Me.Panel18.Location = New System.Drawing.Point(167, 427)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(127, 24)
        Me.Panel18.TabIndex = 42
        '
        'tbMaxDrawDistanceScale
        '
        Me.tbMaxDrawDistanceScale.Location = New System.Drawing.Point(3, 1)
        Me.tbMaxDrawDistanceScale.Name = "tbMaxDrawDistanceScale"
        Me.tbMaxDrawDistanceScale.Size = New System.Drawing.Size(72, 20)
        Me.tbMaxDrawDistanceScale.TabIndex = 1
        '
        'lblMaxDrawDistanceScale
        '
        Me.lblMaxDrawDistanceScale.AutoSize = True
        Me.lblMaxDrawDistanceScale.Location = New System.Drawing.Point(8, 431)
        Me.lblMaxDrawDistanceScale.Name = "lblMaxDrawDistanceScale"
        Me.lblMaxDrawDistanceScale.Size = New System.Drawing.Size(121, 13)
        Me.lblMaxDrawDistanceScale.TabIndex = 43
        Me.lblMaxDrawDistanceScale.Text = "MaxDrawDistanceScale"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.tbMaxFilterBlurSampleCount)
        Me.Panel17.Location = New System.Drawing.Point(167, 403)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(127, 24)
        Me.Panel17.TabIndex = 40
        '
        'tbMaxFilterBlurSampleCount
        '
        Me.tbMaxFilterBlurSampleCount.Location = New System.Drawing.Point(3, 1)
        Me.tbMaxFilterBlurSampleCount.Name = "tbMaxFilterBlurSampleCount"
        Me.tbMaxFilterBlurSampleCount.Size = New System.Drawing.Size(72, 20)
        Me.tbMaxFilterBlurSampleCount.TabIndex = 2
        '
        'lblMaxFilterBlurSampleCount
        '
        Me.lblMaxFilterBlurSampleCount.AutoSize = True
        Me.lblMaxFilterBlurSampleCount.Location = New System.Drawing.Point(8, 407)
        Me.lblMaxFilterBlurSampleCount.Name = "lblMaxFilterBlurSampleCount"
        Me.lblMaxFilterBlurSampleCount.Size = New System.Drawing.Size(130, 13)
        Me.lblMaxFilterBlurSampleCount.TabIndex = 41
        Me.lblMaxFilterBlurSampleCount.Text = "MaxFilterBlurSampleCount"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.rbAllowImageReflectionShadowingF)
        Me.Panel16.Controls.Add(Me.rbAllowImageReflectionShadowingT)
        Me.Panel16.Location = New System.Drawing.Point(167, 379)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(127, 24)
        Me.Panel16.TabIndex = 38
        '
        'rbAllowImageReflectionShadowingF
        '
        Me.rbAllowImageReflectionShadowingF.AutoSize = True
        Me.rbAllowImageReflectionShadowingF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowImageReflectionShadowingF.Name = "rbAllowImageReflectionShadowingF"
        Me.rbAllowImageReflectionShadowingF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowImageReflectionShadowingF.TabIndex = 7
        Me.rbAllowImageReflectionShadowingF.TabStop = True
        Me.rbAllowImageReflectionShadowingF.Text = "False"
        Me.rbAllowImageReflectionShadowingF.UseVisualStyleBackColor = True
        '
        'rbAllowImageReflectionShadowingT
        '
        Me.rbAllowImageReflectionShadowingT.AutoSize = True
        Me.rbAllowImageReflectionShadowingT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowImageReflectionShadowingT.Name = "rbAllowImageReflectionShadowingT"
        Me.rbAllowImageReflectionShadowingT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowImageReflectionShadowingT.TabIndex = 6
        Me.rbAllowImageReflectionShadowingT.TabStop = True
        Me.rbAllowImageReflectionShadowingT.Text = "True"
        Me.rbAllowImageReflectionShadowingT.UseVisualStyleBackColor = True
        '
        'lblAllowImageReflectionShadowing
        '
        Me.lblAllowImageReflectionShadowing.AutoSize = True
        Me.lblAllowImageReflectionShadowing.Location = New System.Drawing.Point(8, 383)
        Me.lblAllowImageReflectionShadowing.Name = "lblAllowImageReflectionShadowing"
        Me.lblAllowImageReflectionShadowing.Size = New System.Drawing.Size(162, 13)
        Me.lblAllowImageReflectionShadowing.TabIndex = 39
        Me.lblAllowImageReflectionShadowing.Text = "AllowImageReflectionShadowing"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.rbAllowImageReflectionsF)
        Me.Panel15.Controls.Add(Me.rbAllowImageReflectionsT)
        Me.Panel15.Location = New System.Drawing.Point(167, 355)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(127, 24)
        Me.Panel15.TabIndex = 36
        '
        'rbAllowImageReflectionsF
        '
        Me.rbAllowImageReflectionsF.AutoSize = True
        Me.rbAllowImageReflectionsF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowImageReflectionsF.Name = "rbAllowImageReflectionsF"
        Me.rbAllowImageReflectionsF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowImageReflectionsF.TabIndex = 7
        Me.rbAllowImageReflectionsF.TabStop = True
        Me.rbAllowImageReflectionsF.Text = "False"
        Me.rbAllowImageReflectionsF.UseVisualStyleBackColor = True
        '
        'rbAllowImageReflectionsT
        '
        Me.rbAllowImageReflectionsT.AutoSize = True
        Me.rbAllowImageReflectionsT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowImageReflectionsT.Name = "rbAllowImageReflectionsT"
        Me.rbAllowImageReflectionsT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowImageReflectionsT.TabIndex = 6
        Me.rbAllowImageReflectionsT.TabStop = True
        Me.rbAllowImageReflectionsT.Text = "True"
        Me.rbAllowImageReflectionsT.UseVisualStyleBackColor = True
        '
        'lblAllowImageReflections
        '
        Me.lblAllowImageReflections.AutoSize = True
        Me.lblAllowImageReflections.Location = New System.Drawing.Point(8, 359)
        Me.lblAllowImageReflections.Name = "lblAllowImageReflections"
        Me.lblAllowImageReflections.Size = New System.Drawing.Size(114, 13)
        Me.lblAllowImageReflections.TabIndex = 37
        Me.lblAllowImageReflections.Text = "AllowImageReflections"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.rbAllowSubsurfaceScatteringF)
        Me.Panel14.Controls.Add(Me.rbAllowSubsurfaceScatteringT)
        Me.Panel14.Location = New System.Drawing.Point(167, 331)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(127, 24)
        Me.Panel14.TabIndex = 34
        '
        'rbAllowSubsurfaceScatteringF
        '
        Me.rbAllowSubsurfaceScatteringF.AutoSize = True
        Me.rbAllowSubsurfaceScatteringF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowSubsurfaceScatteringF.Name = "rbAllowSubsurfaceScatteringF"
        Me.rbAllowSubsurfaceScatteringF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowSubsurfaceScatteringF.TabIndex = 7
        Me.rbAllowSubsurfaceScatteringF.TabStop = True
        Me.rbAllowSubsurfaceScatteringF.Text = "False"
        Me.rbAllowSubsurfaceScatteringF.UseVisualStyleBackColor = True
        '
        'rbAllowSubsurfaceScatteringT
        '
        Me.rbAllowSubsurfaceScatteringT.AutoSize = True
        Me.rbAllowSubsurfaceScatteringT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowSubsurfaceScatteringT.Name = "rbAllowSubsurfaceScatteringT"
        Me.rbAllowSubsurfaceScatteringT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowSubsurfaceScatteringT.TabIndex = 6
        Me.rbAllowSubsurfaceScatteringT.TabStop = True
        Me.rbAllowSubsurfaceScatteringT.Text = "True"
        Me.rbAllowSubsurfaceScatteringT.UseVisualStyleBackColor = True
        '
        'lblAllowSubsurfaceScattering
        '
        Me.lblAllowSubsurfaceScattering.AutoSize = True
        Me.lblAllowSubsurfaceScattering.Location = New System.Drawing.Point(8, 335)
        Me.lblAllowSubsurfaceScattering.Name = "lblAllowSubsurfaceScattering"
        Me.lblAllowSubsurfaceScattering.Size = New System.Drawing.Size(134, 13)
        Me.lblAllowSubsurfaceScattering.TabIndex = 35
        Me.lblAllowSubsurfaceScattering.Text = "AllowSubsurfaceScattering"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.rbAllowRadialBlurF)
        Me.Panel13.Controls.Add(Me.rbAllowRadialBlurT)
        Me.Panel13.Location = New System.Drawing.Point(167, 307)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(127, 24)
        Me.Panel13.TabIndex = 32
        '
        'rbAllowRadialBlurF
        '
        Me.rbAllowRadialBlurF.AutoSize = True
        Me.rbAllowRadialBlurF.Location = New System.Drawing.Point(63, 3)
        Me.rbAllowRadialBlurF.Name = "rbAllowRadialBlurF"
        Me.rbAllowRadialBlurF.Size = New System.Drawing.Size(50, 17)
        Me.rbAllowRadialBlurF.TabIndex = 7
        Me.rbAllowRadialBlurF.TabStop = True
        Me.rbAllowRadialBlurF.Text = "False"
        Me.rbAllowRadialBlurF.UseVisualStyleBackColor = True
        '
        'rbAllowRadialBlurT
        '
        Me.rbAllowRadialBlurT.AutoSize = True
        Me.rbAllowRadialBlurT.Location = New System.Drawing.Point(3, 3)
        Me.rbAllowRadialBlurT.Name = "rbAllowRadialBlurT"
        Me.rbAllowRadialBlurT.Size = New System.Drawing.Size(47, 17)
        Me.rbAllowRadialBlurT.TabIndex = 6
        Me.rbAllowRadialBlurT.TabStop = True
        Me.rbAllowRadialBlurT.Text = "True"
        Me.rbAllowRadialBlurT.UseVisualStyleBackColor = True
        '
        'lblAllowRadialBlur
        '
        Me.lblAllowRadialBlur.AutoSize = True
        Me.lblAllowRadialBlur.Location = New System.Drawing.Point(8, 311)
        Me.lblAllowRadialBlur.Name = "lblAllowRadialBlur"
        Me.lblAllowRadialBlur.Size = New System.Drawing.Size(80, 13)
        Me.lblAllowRadialBlur.TabIndex = 33
        Me.lblAllowRadialBlur.Text = "AllowRadialBlur"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.rbOneFrameThreadLagF)
        Me.Panel12.Controls.Add(Me.rbOneFrameThreadLagT)
        Me.Panel12.Location = New System.Drawing.Point(167, 283)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(127, 24)
        Me.Panel12.TabIndex = 28
        '
        'rbOneFrameThreadLagF
        '
        Me.rbOneFrameThreadLagF.AutoSize = True
        Me.rbOneFrameThreadLagF.Location = New System.Drawing.Point(63, 3)
        Me.rbOneFrameThreadLagF.Name = "rbOneFrameThreadLagF"
        Me.rbOneFrameThreadLagF.Size = New System.Drawing.Size(50, 17)
        Me.rbOneFrameThreadLagF.TabIndex = 7
        Me.rbOneFrameThreadLagF.TabStop = True
        Me.rbOneFrameThreadLagF.Text = "False"
        Me.rbOneFrameThreadLagF.UseVisualStyleBackColor = True
        '
        'rbOneFrameThreadLagT
        '
        Me.rbOneFrameThreadLagT.AutoSize = True
        Me.rbOneFrameThreadLagT.Location = New System.Drawing.Point(3, 3)
        Me.rbOneFrameThreadLagT.Name = "rbOneFrameThreadLagT"
        Me.rbOneFrameThreadLagT.Size = New System.Drawing.Size(47, 17)
        Me.rbOneFrameThreadLagT.TabIndex = 6
        Me.rbOneFrameThreadLagT.TabStop = True
        Me.rbOneFrameThreadLagT.Text = "True"
        Me.rbOneFrameThreadLagT.UseVisualStyleBackColor = True
        '
        'lblOneFrameThreadLag
        '
        Me.lblOneFrameThreadLag.AutoSize = True
        Me.lblOneFrameThreadLag.Location = New System.Drawing.Point(8, 287)
        Me.lblOneFrameThreadLag.Name = "lblOneFrameThreadLag"
        Me.lblOneFrameThreadLag.Size = New System.Drawing.Size(108, 13)
        Me.lblOneFrameThreadLag.TabIndex = 29
        Me.lblOneFrameThreadLag.Text = "OneFrameThreadLag"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.rbFloatingPointRenderTargetsF)
        Me.Panel11.Controls.Add(Me.rbFloatingPointRenderTargetsT)
        Me.Panel11.Location = New System.Drawing.Point(167, 259)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(127, 24)
        Me.Panel11.TabIndex = 26
        '
        'rbFloatingPointRenderTargetsF
        '
        Me.rbFloatingPointRenderTargetsF.AutoSize = True
        Me.rbFloatingPointRenderTargetsF.Location = New System.Drawing.Point(63, 3)
        Me.rbFloatingPointRenderTargetsF.Name = "rbFloatingPointRenderTargetsF"
        Me.rbFloatingPointRenderTargetsF.Size = New System.Drawing.Size(50, 17)
        Me.rbFloatingPointRenderTargetsF.TabIndex = 7
        Me.rbFloatingPointRenderTargetsF.TabStop = True
        Me.rbFloatingPointRenderTargetsF.Text = "False"
        Me.rbFloatingPointRenderTargetsF.UseVisualStyleBackColor = True
        '
        'rbFloatingPointRenderTargetsT
        '
        Me.rbFloatingPointRenderTargetsT.AutoSize = True
        Me.rbFloatingPointRenderTargetsT.Location = New System.Drawing.Point(3, 3)
        Me.rbFloatingPointRenderTargetsT.Name = "rbFloatingPointRenderTargetsT"
        Me.rbFloatingPointRenderTargetsT.Size = New System.Drawing.Size(47, 17)
        Me.rbFloatingPointRenderTargetsT.TabIndex = 6
        Me.rbFloatingPointRenderTargetsT.TabStop = True
        Me.rbFloatingPointRenderTargetsT.Text = "True"
        Me.rbFloatingPointRenderTargetsT.UseVisualStyleBackColor = True
        '
        'lblFloatingPointRenderTargets
        '
        Me.lblFloatingPointRenderTargets.AutoSize = True
        Me.lblFloatingPointRenderTargets.Location = New System.Drawing.Point(8, 263)
        Me.lblFloatingPointRenderTargets.Name = "lblFloatingPointRenderTargets"
        Me.lblFloatingPointRenderTargets.Size = New System.Drawing.Size(139, 13)
        Me.lblFloatingPointRenderTargets.TabIndex = 27
        Me.lblFloatingPointRenderTargets.Text = "FloatingPointRenderTargets"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.rbFogVolumesF)
        Me.Panel10.Controls.Add(Me.rbFogVolumesT)
        Me.Panel10.Location = New System.Drawing.Point(167, 235)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(127, 24)
        Me.Panel10.TabIndex = 22
        '
        'rbFogVolumesF
        '
        Me.rbFogVolumesF.AutoSize = True
        Me.rbFogVolumesF.Location = New System.Drawing.Point(63, 3)
        Me.rbFogVolumesF.Name = "rbFogVolumesF"
        Me.rbFogVolumesF.Size = New System.Drawing.Size(50, 17)
        Me.rbFogVolumesF.TabIndex = 7
        Me.rbFogVolumesF.TabStop = True
        Me.rbFogVolumesF.Text = "False"
        Me.rbFogVolumesF.UseVisualStyleBackColor = True
        '
        'rbFogVolumesT
        '
        Me.rbFogVolumesT.AutoSize = True
        Me.rbFogVolumesT.Location = New System.Drawing.Point(3, 3)
        Me.rbFogVolumesT.Name = "rbFogVolumesT"
        Me.rbFogVolumesT.Size = New System.Drawing.Size(47, 17)
        Me.rbFogVolumesT.TabIndex = 6
        Me.rbFogVolumesT.TabStop = True
        Me.rbFogVolumesT.Text = "True"
        Me.rbFogVolumesT.UseVisualStyleBackColor = True
        '
        'lblFogVolumes
        '
        Me.lblFogVolumes.AutoSize = True
        Me.lblFogVolumes.Location = New System.Drawing.Point(8, 239)
        Me.lblFogVolumes.Name = "lblFogVolumes"
        Me.lblFogVolumes.Size = New System.Drawing.Size(65, 13)
        Me.lblFogVolumes.TabIndex = 23
        Me.lblFogVolumes.Text = "FogVolumes"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.rbSpeedTreeFrondsF)
        Me.Panel9.Controls.Add(Me.rbSpeedTreeFrondsT)
        Me.Panel9.Location = New System.Drawing.Point(167, 211)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(127, 24)
        Me.Panel9.TabIndex = 20
        '
        'rbSpeedTreeFrondsF
        '
        Me.rbSpeedTreeFrondsF.AutoSize = True
        Me.rbSpeedTreeFrondsF.Location = New System.Drawing.Point(63, 3)
        Me.rbSpeedTreeFrondsF.Name = "rbSpeedTreeFrondsF"
        Me.rbSpeedTreeFrondsF.Size = New System.Drawing.Size(50, 17)
        Me.rbSpeedTreeFrondsF.TabIndex = 7
        Me.rbSpeedTreeFrondsF.TabStop = True
        Me.rbSpeedTreeFrondsF.Text = "False"
        Me.rbSpeedTreeFrondsF.UseVisualStyleBackColor = True
        '
        'rbSpeedTreeFrondsT
        '
        Me.rbSpeedTreeFrondsT.AutoSize = True
        Me.rbSpeedTreeFrondsT.Location = New System.Drawing.Point(3, 3)
        Me.rbSpeedTreeFrondsT.Name = "rbSpeedTreeFrondsT"
        Me.rbSpeedTreeFrondsT.Size = New System.Drawing.Size(47, 17)
        Me.rbSpeedTreeFrondsT.TabIndex = 6
        Me.rbSpeedTreeFrondsT.TabStop = True
        Me.rbSpeedTreeFrondsT.Text = "True"
        Me.rbSpeedTreeFrondsT.UseVisualStyleBackColor = True
        '
        'lblSpeedTreeFronds
        '
        Me.lblSpeedTreeFronds.AutoSize = True
        Me.lblSpeedTreeFronds.Location = New System.Drawing.Point(8, 215)
        Me.lblSpeedTreeFronds.Name = "lblSpeedTreeFronds"
        Me.lblSpeedTreeFronds.Size = New System.Drawing.Size(92, 13)
        Me.lblSpeedTreeFronds.TabIndex = 21
        Me.lblSpeedTreeFronds.Text = "SpeedTreeFronds"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.rbSpeedTreeLeavesF)
        Me.Panel8.Controls.Add(Me.rbSpeedTreeLeavesT)
        Me.Panel8.Location = New System.Drawing.Point(167, 187)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(127, 24)
        Me.Panel8.TabIndex = 18
        '
        'rbSpeedTreeLeavesF
        '
        Me.rbSpeedTreeLeavesF.AutoSize = True
        Me.rbSpeedTreeLeavesF.Location = New System.Drawing.Point(63, 3)
        Me.rbSpeedTreeLeavesF.Name = "rbSpeedTreeLeavesF"
        Me.rbSpeedTreeLeavesF.Size = New System.Drawing.Size(50, 17)
        Me.rbSpeedTreeLeavesF.TabIndex = 7
        Me.rbSpeedTreeLeavesF.TabStop = True
        Me.rbSpeedTreeLeavesF.Text = "False"
        Me.rbSpeedTreeLeavesF.UseVisualStyleBackColor = True
        '
        'rbSpeedTreeLeavesT
        '
        Me.rbSpeedTreeLeavesT.AutoSize = True
        Me.rbSpeedTreeLeavesT.Location = New System.Drawing.Point(3, 3)
        Me.rbSpeedTreeLeavesT.Name = "rbSpeedTreeLeavesT"
        Me.rbSpeedTreeLeavesT.Size = New System.Drawing.Size(47, 17)
        Me.rbSpeedTreeLeavesT.TabIndex = 6
        Me.rbSpeedTreeLeavesT.TabStop = True
        Me.rbSpeedTreeLeavesT.Text = "True"
        Me.rbSpeedTreeLeavesT.UseVisualStyleBackColor = True
        '
        'lblSpeedTreeLeaves
        '
        Me.lblSpeedTreeLeaves.AutoSize = True
        Me.lblSpeedTreeLeaves.Location = New System.Drawing.Point(8, 191)
        Me.lblSpeedTreeLeaves.Name = "lblSpeedTreeLeaves"
        Me.lblSpeedTreeLeaves.Size = New System.Drawing.Size(95, 13)
        Me.lblSpeedTreeLeaves.TabIndex = 19
        Me.lblSpeedTreeLeaves.Text = "SpeedTreeLeaves"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rbFilteredDistortionF)
        Me.Panel7.Controls.Add(Me.rbFilteredDistortionT)
        Me.Panel7.Location = New System.Drawing.Point(167, 163)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(127, 24)
        Me.Panel7.TabIndex = 16
        '
        'rbFilteredDistortionF
        '
        Me.rbFilteredDistortionF.AutoSize = True
        Me.rbFilteredDistortionF.Location = New System.Drawing.Point(63, 3)
        Me.rbFilteredDistortionF.Name = "rbFilteredDistortionF"
        Me.rbFilteredDistortionF.Size = New System.Drawing.Size(50, 17)
        Me.rbFilteredDistortionF.TabIndex = 7
        Me.rbFilteredDistortionF.TabStop = True
        Me.rbFilteredDistortionF.Text = "False"
        Me.rbFilteredDistortionF.UseVisualStyleBackColor = True
        '
        'rbFilteredDistortionT
        '
        Me.rbFilteredDistortionT.AutoSize = True
        Me.rbFilteredDistortionT.Location = New System.Drawing.Point(3, 3)
        Me.rbFilteredDistortionT.Name = "rbFilteredDistortionT"
        Me.rbFilteredDistortionT.Size = New System.Drawing.Size(47, 17)
        Me.rbFilteredDistortionT.TabIndex = 6
        Me.rbFilteredDistortionT.TabStop = True
        Me.rbFilteredDistortionT.Text = "True"
        Me.rbFilteredDistortionT.UseVisualStyleBackColor = True
        '
        'lblFilteredDistortion
        '
        Me.lblFilteredDistortion.AutoSize = True
        Me.lblFilteredDistortion.Location = New System.Drawing.Point(8, 167)
        Me.lblFilteredDistortion.Name = "lblFilteredDistortion"
        Me.lblFilteredDistortion.Size = New System.Drawing.Size(85, 13)
        Me.lblFilteredDistortion.TabIndex = 17
        Me.lblFilteredDistortion.Text = "FilteredDistortion"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.rbDistortionF)
        Me.Panel6.Controls.Add(Me.rbDistortionT)
        Me.Panel6.Location = New System.Drawing.Point(167, 139)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(127, 24)
        Me.Panel6.TabIndex = 14
        '
        'rbDistortionF
        '
        Me.rbDistortionF.AutoSize = True
        Me.rbDistortionF.Location = New System.Drawing.Point(63, 3)
        Me.rbDistortionF.Name = "rbDistortionF"
        Me.rbDistortionF.Size = New System.Drawing.Size(50, 17)
        Me.rbDistortionF.TabIndex = 7
        Me.rbDistortionF.TabStop = True
        Me.rbDistortionF.Text = "False"
        Me.rbDistortionF.UseVisualStyleBackColor = True
        '
        'rbDistortionT
        '
        Me.rbDistortionT.AutoSize = True
        Me.rbDistortionT.Location = New System.Drawing.Point(3, 3)
        Me.rbDistortionT.Name = "rbDistortionT"
        Me.rbDistortionT.Size = New System.Drawing.Size(47, 17)
        Me.rbDistortionT.TabIndex = 6
        Me.rbDistortionT.TabStop = True
        Me.rbDistortionT.Text = "True"
        Me.rbDistortionT.UseVisualStyleBackColor = True
        '
        'lblDistortion
        '
        Me.lblDistortion.AutoSize = True
        Me.lblDistortion.Location = New System.Drawing.Point(8, 143)
        Me.lblDistortion.Name = "lblDistortion"
        Me.lblDistortion.Size = New System.Drawing.Size(51, 13)
        Me.lblDistortion.TabIndex = 15
        Me.lblDistortion.Text = "Distortion"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rbDirectionalLightmapsF)
        Me.Panel5.Controls.Add(Me.rbDirectionalLightmapsT)
        Me.Panel5.Location = New System.Drawing.Point(167, 115)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(127, 24)
        Me.Panel5.TabIndex = 12
        '
        'rbDirectionalLightmapsF
        '
        Me.rbDirectionalLightmapsF.AutoSize = True
        Me.rbDirectionalLightmapsF.Location = New System.Drawing.Point(63, 3)
        Me.rbDirectionalLightmapsF.Name = "rbDirectionalLightmapsF"
        Me.rbDirectionalLightmapsF.Size = New System.Drawing.Size(50, 17)
        Me.rbDirectionalLightmapsF.TabIndex = 7
        Me.rbDirectionalLightmapsF.TabStop = True
        Me.rbDirectionalLightmapsF.Text = "False"
        Me.rbDirectionalLightmapsF.UseVisualStyleBackColor = True
        '
        'rbDirectionalLightmapsT
        '
        Me.rbDirectionalLightmapsT.AutoSize = True
        Me.rbDirectionalLightmapsT.Location = New System.Drawing.Point(3, 3)
        Me.rbDirectionalLightmapsT.Name = "rbDirectionalLightmapsT"
        Me.rbDirectionalLightmapsT.Size = New System.Drawing.Size(47, 17)
        Me.rbDirectionalLightmapsT.TabIndex = 6
        Me.rbDirectionalLightmapsT.TabStop = True
        Me.rbDirectionalLightmapsT.Text = "True"
        Me.rbDirectionalLightmapsT.UseVisualStyleBackColor = True
        '
        'lblDirectionalLightmaps
        '
        Me.lblDirectionalLightmaps.AutoSize = True
        Me.lblDirectionalLightmaps.Location = New System.Drawing.Point(8, 119)
        Me.lblDirectionalLightmaps.Name = "lblDirectionalLightmaps"
        Me.lblDirectionalLightmaps.Size = New System.Drawing.Size(105, 13)
        Me.lblDirectionalLightmaps.TabIndex = 13
        Me.lblDirectionalLightmaps.Text = "DirectionalLightmaps"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.rbSHSecondaryLightingF)
        Me.Panel4.Controls.Add(Me.rbSHSecondaryLightingT)
        Me.Panel4.Location = New System.Drawing.Point(167, 91)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(127, 24)
        Me.Panel4.TabIndex = 10
        '
        'rbSHSecondaryLightingF
        '
        Me.rbSHSecondaryLightingF.AutoSize = True
        Me.rbSHSecondaryLightingF.Location = New System.Drawing.Point(63, 3)
        Me.rbSHSecondaryLightingF.Name = "rbSHSecondaryLightingF"
        Me.rbSHSecondaryLightingF.Size = New System.Drawing.Size(50, 17)
        Me.rbSHSecondaryLightingF.TabIndex = 7
        Me.rbSHSecondaryLightingF.TabStop = True
        Me.rbSHSecondaryLightingF.Text = "False"
        Me.rbSHSecondaryLightingF.UseVisualStyleBackColor = True
        '
        'rbSHSecondaryLightingT
        '
        Me.rbSHSecondaryLightingT.AutoSize = True
        Me.rbSHSecondaryLightingT.Location = New System.Drawing.Point(3, 3)
        Me.rbSHSecondaryLightingT.Name = "rbSHSecondaryLightingT"
        Me.rbSHSecondaryLightingT.Size = New System.Drawing.Size(47, 17)
        Me.rbSHSecondaryLightingT.TabIndex = 6
        Me.rbSHSecondaryLightingT.TabStop = True
        Me.rbSHSecondaryLightingT.Text = "True"
        Me.rbSHSecondaryLightingT.UseVisualStyleBackColor = True
        '
        'lblSHSecondaryLighting
        '
        Me.lblSHSecondaryLighting.AutoSize = True
        Me.lblSHSecondaryLighting.Location = New System.Drawing.Point(8, 95)
        Me.lblSHSecondaryLighting.Name = "lblSHSecondaryLighting"
        Me.lblSHSecondaryLighting.Size = New System.Drawing.Size(125, 13)
        Me.lblSHSecondaryLighting.TabIndex = 11
        Me.lblSHSecondaryLighting.Text = "SHSecondaryLighting"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbCompositeDynamicLightsF)
        Me.Panel3.Controls.Add(Me.rbCompositeDynamicLightsT)
        Me.Panel3.Location = New System.Drawing.Point(167, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(127, 24)
        Me.Panel3.TabIndex = 9
        '
        'rbCompositeDynamicLightsF
        '
        Me.rbCompositeDynamicLightsF.AutoSize = True
        Me.rbCompositeDynamicLightsF.Location = New System.Drawing.Point(63, 3)
        Me.rbCompositeDynamicLightsF.Name = "rbCompositeDynamicLightsF"
        Me.rbCompositeDynamicLightsF.Size = New System.Drawing.Size(50, 17)
        Me.rbCompositeDynamicLightsF.TabIndex = 7
        Me.rbCompositeDynamicLightsF.TabStop = True
        Me.rbCompositeDynamicLightsF.Text = "False"
        Me.rbCompositeDynamicLightsF.UseVisualStyleBackColor = True
        '
        'rbCompositeDynamicLightsT
        '
        Me.rbCompositeDynamicLightsT.AutoSize = True
        Me.rbCompositeDynamicLightsT.Location = New System.Drawing.Point(3, 3)
        Me.rbCompositeDynamicLightsT.Name = "rbCompositeDynamicLightsT"
        Me.rbCompositeDynamicLightsT.Size = New System.Drawing.Size(47, 17)
        Me.rbCompositeDynamicLightsT.TabIndex = 6
        Me.rbCompositeDynamicLightsT.TabStop = True
        Me.rbCompositeDynamicLightsT.Text = "True"
        Me.rbCompositeDynamicLightsT.UseVisualStyleBackColor = True
        '
        'lblCompositeDynamicLights
        '
        Me.lblCompositeDynamicLights.AutoSize = True
        Me.lblCompositeDynamicLights.Location = New System.Drawing.Point(8, 71)
        Me.lblCompositeDynamicLights.Name = "lblCompositeDynamicLights"
        Me.lblCompositeDynamicLights.Size = New System.Drawing.Size(125, 13)
        Me.lblCompositeDynamicLights.TabIndex = 9
        Me.lblCompositeDynamicLights.Text = "CompositeDynamicLights"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbLightEnvironmentShadowsF)
        Me.Panel2.Controls.Add(Me.rbLightEnvironmentShadowsT)
        Me.Panel2.Location = New System.Drawing.Point(167, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(127, 24)
        Me.Panel2.TabIndex = 8
        '
        'rbLightEnvironmentShadowsF
        '
        Me.rbLightEnvironmentShadowsF.AutoSize = True
        Me.rbLightEnvironmentShadowsF.Location = New System.Drawing.Point(63, 3)
        Me.rbLightEnvironmentShadowsF.Name = "rbLightEnvironmentShadowsF"
        Me.rbLightEnvironmentShadowsF.Size = New System.Drawing.Size(50, 17)
        Me.rbLightEnvironmentShadowsF.TabIndex = 7
        Me.rbLightEnvironmentShadowsF.TabStop = True
        Me.rbLightEnvironmentShadowsF.Text = "False"
        Me.rbLightEnvironmentShadowsF.UseVisualStyleBackColor = True
        '
        'rbLightEnvironmentShadowsT
        '
        Me.rbLightEnvironmentShadowsT.AutoSize = True
        Me.rbLightEnvironmentShadowsT.Location = New System.Drawing.Point(3, 3)
        Me.rbLightEnvironmentShadowsT.Name = "rbLightEnvironmentShadowsT"
        Me.rbLightEnvironmentShadowsT.Size = New System.Drawing.Size(47, 17)
        Me.rbLightEnvironmentShadowsT.TabIndex = 6
        Me.rbLightEnvironmentShadowsT.TabStop = True
        Me.rbLightEnvironmentShadowsT.Text = "True"
        Me.rbLightEnvironmentShadowsT.UseVisualStyleBackColor = True
        '
        'lblLightEnvironmentShadows
        '
        Me.lblLightEnvironmentShadows.AutoSize = True
        Me.lblLightEnvironmentShadows.Location = New System.Drawing.Point(8, 48)
        Me.lblLightEnvironmentShadows.Name = "lblLightEnvironmentShadows"
        Me.lblLightEnvironmentShadows.Size = New System.Drawing.Size(133, 13)
        Me.lblLightEnvironmentShadows.TabIndex = 7
        Me.lblLightEnvironmentShadows.Text = "LightEnvironmentShadows"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbDynamicLightsF)
        Me.Panel1.Controls.Add(Me.rbDynamicLightsT)
        Me.Panel1.Location = New System.Drawing.Point(167, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(127, 24)
        Me.Panel1.TabIndex = 6
        '
        'rbDynamicLightsF
        '
        Me.rbDynamicLightsF.AutoSize = True
        Me.rbDynamicLightsF.Location = New System.Drawing.Point(63, 3)
        Me.rbDynamicLightsF.Name = "rbDynamicLightsF"
        Me.rbDynamicLightsF.Size = New System.Drawing.Size(50, 17)
        Me.rbDynamicLightsF.TabIndex = 7
        Me.rbDynamicLightsF.TabStop = True
        Me.rbDynamicLightsF.Text = "False"
        Me.rbDynamicLightsF.UseVisualStyleBackColor = True
        '
        'rbDynamicLightsT
        '
        Me.rbDynamicLightsT.AutoSize = True
        Me.rbDynamicLightsT.Location = New System.Drawing.Point(3, 3)
        Me.rbDynamicLightsT.Name = "rbDynamicLightsT"
        Me.rbDynamicLightsT.Size = New System.Drawing.Size(47, 17)
        Me.rbDynamicLightsT.TabIndex = 6
        Me.rbDynamicLightsT.TabStop = True
        Me.rbDynamicLightsT.Text = "True"
        Me.rbDynamicLightsT.UseVisualStyleBackColor = True
        '
        'lblDynamicLights
        '
        Me.lblDynamicLights.AutoSize = True
        Me.lblDynamicLights.Location = New System.Drawing.Point(8, 24)
        Me.lblDynamicLights.Name = "lblDynamicLights"
        Me.lblDynamicLights.Size = New System.Drawing.Size(76, 13)
        Me.lblDynamicLights.TabIndex = 0
        Me.lblDynamicLights.Text = "DynamicLights"
        '
        'tbOutput
        '
        Me.tbOutput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOutput.Location = New System.Drawing.Point(318, 27)
        Me.tbOutput.Multiline = True
        Me.tbOutput.Name = "tbOutput"
        Me.tbOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbOutput.Size = New System.Drawing.Size(788, 685)
        Me.tbOutput.TabIndex = 0
        '
        'btnOutput
        '
        Me.btnOutput.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOutput.Location = New System.Drawing.Point(318, 718)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(75, 23)
        Me.btnOutput.TabIndex = 3
        Me.btnOutput.Text = "Output"
        Me.btnOutput.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(440, 718)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'llBELVILOR
        '
        Me.llBELVILOR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llBELVILOR.AutoSize = True
        Me.llBELVILOR.Location = New System.Drawing.Point(975, 723)
        Me.llBELVILOR.Name = "llBELVILOR"
        Me.llBELVILOR.Size = New System.Drawing.Size(130, 13)
        Me.llBELVILOR.TabIndex = 44
        Me.llBELVILOR.TabStop = True
        Me.llBELVILOR.Text = "ExampleChannel.example"
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(555, 723)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(53, 13)
        Me.lblStatus.TabIndex = 45
        Me.lblStatus.Text = "STATUS:"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1118, 753)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.llBELVILOR)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnOutput)
        Me.Controls.Add(Me.tbOutput)
        Me.Controls.Add(Me.gbINI)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "Rocket League Tweaks"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbINI.ResumeLayout(False)
        Me.gbINI.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DONATEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents gbINI As GroupBox
    Friend WithEvents tbOutput As TextBox
    Friend WithEvents lblDynamicLights As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents rbLightEnvironmentShadowsF As RadioButton
    Friend WithEvents rbLightEnvironmentShadowsT As RadioButton
    Friend WithEvents lblLightEnvironmentShadows As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents rbDynamicLightsF As RadioButton
    Friend WithEvents rbDynamicLightsT As RadioButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents rbCompositeDynamicLightsF As RadioButton
    Friend WithEvents rbCompositeDynamicLightsT As RadioButton
    Friend WithEvents lblCompositeDynamicLights As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents rbDirectionalLightmapsF As RadioButton
    Friend WithEvents rbDirectionalLightmapsT As RadioButton
    Friend WithEvents lblDirectionalLightmaps As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents rbSHSecondaryLightingF As RadioButton
    Friend WithEvents rbSHSecondaryLightingT As RadioButton
    Friend WithEvents lblSHSecondaryLighting As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents rbDistortionF As RadioButton
    Friend WithEvents rbDistortionT As RadioButton
    Friend WithEvents lblDistortion As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents rbFogVolumesF As RadioButton
    Friend WithEvents rbFogVolumesT As RadioButton
    Friend WithEvents lblFogVolumes As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents rbSpeedTreeFrondsF As RadioButton
    Friend WithEvents rbSpeedTreeFrondsT As RadioButton
    Friend WithEvents lblSpeedTreeFronds As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents rbSpeedTreeLeavesF As RadioButton
    Friend WithEvents rbSpeedTreeLeavesT As RadioButton
    Friend WithEvents lblSpeedTreeLeaves As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents rbFilteredDistortionF As RadioButton
    Friend WithEvents rbFilteredDistortionT As RadioButton
    Friend WithEvents lblFilteredDistortion As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents rbFloatingPointRenderTargetsF As RadioButton
    Friend WithEvents rbFloatingPointRenderTargetsT As RadioButton
    Friend WithEvents lblFloatingPointRenderTargets As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents rbAllowSubsurfaceScatteringF As RadioButton
    Friend WithEvents rbAllowSubsurfaceScatteringT As RadioButton
    Friend WithEvents lblAllowSubsurfaceScattering As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents rbAllowRadialBlurF As RadioButton
    Friend WithEvents rbAllowRadialBlurT As RadioButton
    Friend WithEvents lblAllowRadialBlur As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents rbOneFrameThreadLagF As RadioButton
    Friend WithEvents rbOneFrameThreadLagT As RadioButton
    Friend WithEvents lblOneFrameThreadLag As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents lblMaxFilterBlurSampleCount As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents rbAllowImageReflectionShadowingF As RadioButton
    Friend WithEvents rbAllowImageReflectionShadowingT As RadioButton
    Friend WithEvents lblAllowImageReflectionShadowing As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents rbAllowImageReflectionsF As RadioButton
    Friend WithEvents rbAllowImageReflectionsT As RadioButton
    Friend WithEvents lblAllowImageReflections As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents lblMaxAnisotropy As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents lblMaxDrawDistanceScale As Label
    Friend WithEvents Panel23 As Panel
    Friend WithEvents rbAllowPerFrameYieldF As RadioButton
    Friend WithEvents rbAllowPerFrameYieldT As RadioButton
    Friend WithEvents lblAllowPerFrameYield As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents rbAllowPerFrameSleepF As RadioButton
    Friend WithEvents rbAllowPerFrameSleepT As RadioButton
    Friend WithEvents lblAllowPerFrameSleep As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents rbbAllowFracturedDamageF As RadioButton
    Friend WithEvents rbbAllowFracturedDamageT As RadioButton
    Friend WithEvents lblbAllowFracturedDamage As Label
    Friend WithEvents Panel20 As Panel
    Friend WithEvents rbAllowApexClothF As RadioButton
    Friend WithEvents rbAllowApexClothT As RadioButton
    Friend WithEvents lblAllowApexCloth As Label
    Friend WithEvents tbMaxAnisotropy As TextBox
    Friend WithEvents tbMaxDrawDistanceScale As TextBox
    Friend WithEvents tbMaxFilterBlurSampleCount As TextBox
    Friend WithEvents btnOutput As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents llBELVILOR As LinkLabel
    Friend WithEvents DefaultToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LowestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblStatus As Label
    Friend WithEvents Panel24 As Panel
    Friend WithEvents tbScreenPercentage As TextBox
    Friend WithEvents lblScreenPercentage As Label
End Class
