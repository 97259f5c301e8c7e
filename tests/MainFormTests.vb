Imports System.Reflection

''' <summary>
''' Each test writes its own settings file where MainForm looks, shows the form so that
''' MainForm_Load reads it, then clicks and reads the controls, the output box and the file.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' These paths point at the real settings location under the user's Documents folder, so every
    ''' test that calls Open replaces whatever TASystemSettings.ini is already there.
    ''' </summary>
    Shared ReadOnly Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "My Games", "Rocket League", "TAGame", "Config")
    Shared ReadOnly IniPath As String = Path.Combine(Folder, "TASystemSettings.ini")

    ''' <summary>
    ''' All 24 keys, switches mixed True and False, with ScreenPercentage twice.
    ''' </summary>
    Shared ReadOnly Base As String = String.Join(vbCrLf, {"[SystemSettings]", "ScreenPercentage=100.000000",
        "DynamicLights=True", "LightEnvironmentShadows=False", "CompositeDynamicLights=True", "SHSecondaryLighting=False",
        "DirectionalLightmaps=True", "Distortion=False", "FilteredDistortion=True", "SpeedTreeLeaves=False",
        "SpeedTreeFronds=True", "FogVolumes=True", "FloatingPointRenderTargets=False", "OneFrameThreadLag=True",
        "AllowRadialBlur=False", "AllowSubsurfaceScattering=True", "AllowImageReflections=False",
        "AllowImageReflectionShadowing=True", "MaxFilterBlurSampleCount=8", "MaxDrawDistanceScale=0.5",
        "MaxAnisotropy=2", "AllowApexCloth=False", "bAllowFracturedDamage=True", "AllowPerFrameSleep=False",
        "AllowPerFrameYield=True", "ScreenPercentage=85"}) & vbCrLf

    Shared Function Open(fileText As String) As MainForm
        Directory.CreateDirectory(Folder)
        ' A save test leaves the file read-only, and File.WriteAllText fails on a read-only file,
        ' so the attribute is reset to Normal before each rewrite.
        If File.Exists(IniPath) Then File.SetAttributes(IniPath, FileAttributes.Normal)
        File.WriteAllText(IniPath, fileText)
        Dim form As New MainForm()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Walks the control tree depth first and yields radio buttons nested at any depth inside
    ''' panels or group boxes; the parent itself is never yielded, only its descendants.
    ''' </summary>
    Shared Iterator Function Radios(parent As Control) As IEnumerable(Of RadioButton)
        For Each child As Control In parent.Controls
            If TypeOf child Is RadioButton Then Yield DirectCast(child, RadioButton)
            For Each rb In Radios(child)
                Yield rb
            Next
        Next
    End Function

    <Fact>
    Sub StartMakesMainFormTheMainForm()
        ' Invoking the non-public OnCreateMainForm through reflection assigns MainForm without
        ' running the application, so the test can check the startup form's type directly.
        Dim app As New Global.RocketLeagueTweaks.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.IsType(Of MainForm)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Fact>
    Sub LoadShowsTheFileValues()
        ' A copy in a subfolder, with other values, is not the file that is read.
        Dim backup = Path.Combine(Folder, "Backup")
        Directory.CreateDirectory(backup)
        ' The copy with every switch set to False exists only while Open runs Load, and it is
        ' deleted before any assertion runs.
        File.WriteAllText(Path.Combine(backup, "TASystemSettings.ini"), Base.Replace("=True", "=False"))
        Dim form = Open(Base)
        Directory.Delete(backup, True)
        For Each rb In Radios(form)
            ' rbFogVolumesT is checked when the file holds a line "FogVolumes=True".
            Dim key = rb.Name.Substring(2, rb.Name.Length - 3)
            Dim value = If(rb.Name.EndsWith("T"), "True", "False")
            ' Requiring vbLf before and vbCrLf after the pair keeps "DynamicLights=True" from
            ' matching inside "CompositeDynamicLights=True", so each radio must be checked exactly
            ' when its own full line exists.
            Assert.True(Base.Contains(vbLf & key & "=" & value & vbCrLf) = rb.Checked, rb.Name)
        Next
        ' The screen percentage box shows 85, the value on the second ScreenPercentage line, not
        ' 100.000000 from the first.
        Assert.Equal({"8", "0.5", "2", "85"}, {form.tbMaxFilterBlurSampleCount.Text, form.tbMaxDrawDistanceScale.Text, form.tbMaxAnisotropy.Text, form.tbScreenPercentage.Text})
        form.Close()
    End Sub

    <Fact>
    Sub OutputWritesTheChangedValuesIntoTheText()
        Dim form = Open(Base)
        form.rbFogVolumesF.Checked = True
        form.tbMaxAnisotropy.Text = "16"
        form.btnOutput.PerformClick()
        ' Apart from the two changed values, everything else comes back byte for byte, including
        ' the header, both ScreenPercentage lines and the trailing CrLf.
        Assert.Equal(Base.Replace("FogVolumes=True", "FogVolumes=False").Replace("MaxAnisotropy=2", "MaxAnisotropy=16"), form.tbOutput.Text)
        Assert.Equal("STATUS: Settings outputted to textbox.", form.lblStatus.Text)
        form.Close()
    End Sub

    <Fact>
    Sub SaveWritesTheOutputBoxAndMarksTheFileReadOnly()
        Dim form = Open(Base)
        form.btnOutput.PerformClick()
        ' Save writes the box's current text as it stands rather than rebuilding it from the
        ' controls, so this hand-added line reaches the disk.
        form.tbOutput.Text &= "Edited=ByHand" & vbCrLf
        form.btnSave.PerformClick()
        Assert.Equal(Base & "Edited=ByHand" & vbCrLf, File.ReadAllText(IniPath))
        Assert.True(New FileInfo(IniPath).IsReadOnly)
        Assert.Equal("STATUS: SAVED - TASystemSettings.ini", form.lblStatus.Text)
        form.Close()
    End Sub

    <Fact>
    Sub DefaultPresetChecksAllTrueButSubsurfaceScattering()
        Dim form = Open(Base)
        form.DefaultToolStripMenuItem.PerformClick()
        For Each rb In Radios(form)
            ' The check is an exclusive or. For rbFogVolumesT it gives True <> False, so the radio
            ' must be checked. For rbAllowSubsurfaceScatteringF it gives False <> True, so the F
            ' radio must be checked.
            Assert.True(rb.Checked = (rb.Name.EndsWith("T") <> rb.Name.StartsWith("rbAllowSubsurfaceScattering")), rb.Name)
        Next
        Assert.Equal({"16", "1", "4", "100"}, {form.tbMaxFilterBlurSampleCount.Text, form.tbMaxDrawDistanceScale.Text, form.tbMaxAnisotropy.Text, form.tbScreenPercentage.Text})
        Assert.Equal("STATUS: Default preset loaded.", form.lblStatus.Text)
        form.Close()
    End Sub

    <Fact>
    Sub LowestPresetChecksAllFalse()
        Dim form = Open(Base)
        form.LowestToolStripMenuItem.PerformClick()
        For Each rb In Radios(form)
            ' Every F radio must be checked and every T radio left unchecked.
            Assert.True(rb.Checked = rb.Name.EndsWith("F"), rb.Name)
        Next
        Assert.Equal({"1", "0", "0", "50"}, {form.tbMaxFilterBlurSampleCount.Text, form.tbMaxDrawDistanceScale.Text, form.tbMaxAnisotropy.Text, form.tbScreenPercentage.Text})
        Assert.Equal("STATUS: Lowest preset loaded.", form.lblStatus.Text)
        form.Close()
    End Sub

    <Fact>
    Sub DynamicLightsIsOnlyReadAndWrittenAtALineStart()
        ' The inserted line puts "CompositeDynamicLights=False" ahead of every other key, so the
        ' first text containing "DynamicLights=" sits in the middle of a line.
        Dim fileText = Base.Replace("[SystemSettings]", "[SystemSettings]" & vbCrLf & "CompositeDynamicLights=False")
        Dim form = Open(fileText)
        Assert.False(form.rbDynamicLightsT.Checked Or form.rbDynamicLightsF.Checked)
        form.rbCompositeDynamicLightsT.Checked = True
        form.btnOutput.PerformClick()
        ' Only the inserted line changes. The DynamicLights=True line stays as it was, even though
        ' neither DynamicLights radio is checked.
        Assert.Equal(fileText.Replace("CompositeDynamicLights=False", "CompositeDynamicLights=True"), form.tbOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub ScreenPercentageIsReadAndWrittenAtItsSecondOccurrence()
        Dim form = Open(Base)
        form.tbScreenPercentage.Text = "70"
        form.btnOutput.PerformClick()
        ' The first line, "ScreenPercentage=100.000000", is left untouched.
        Assert.Equal(Base.Replace("ScreenPercentage=85", "ScreenPercentage=70"), form.tbOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub SwitchesTakeLowerCaseAndLeaveOtherValuesUnchecked()
        ' "1" is neither spelling of True or False, while lowercase "true" and "false" are still
        ' accepted.
        Dim form = Open(Base.Replace("FogVolumes=True", "FogVolumes=1").Replace("AllowRadialBlur=False", "AllowRadialBlur=true").Replace("AllowApexCloth=False", "AllowApexCloth=false"))
        Assert.True(form.rbAllowRadialBlurT.Checked And form.rbAllowApexClothF.Checked)
        Assert.False(form.rbFogVolumesT.Checked Or form.rbFogVolumesF.Checked)
        form.btnOutput.PerformClick()
        ' With neither radio checked, Output writes FogVolumes with an empty value. The lowercase
        ' values come back capitalised, which is why AllowApexCloth matches Base's "False".
        Assert.Equal(Base.Replace("FogVolumes=True", "FogVolumes=").Replace("AllowRadialBlur=False", "AllowRadialBlur=True"), form.tbOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub SecondOutputEditsTheEditedTextNotTheFileOnDisk()
        Dim form = Open(Base)
        form.rbFogVolumesF.Checked = True
        form.btnOutput.PerformClick()
        ' The disk file changes between the two clicks, yet the second Output starts from
        ' tbOutput, so "OnDisk=Only" never appears and the first click's FogVolumes edit is kept.
        File.WriteAllText(IniPath, Base & "OnDisk=Only" & vbCrLf)
        form.rbDynamicLightsF.Checked = True
        form.btnOutput.PerformClick()
        ' The vbLf prefix limits the replacement to the DynamicLights line, leaving
        ' CompositeDynamicLights=True unchanged.
        Assert.Equal(Base.Replace("FogVolumes=True", "FogVolumes=False").Replace(vbLf & "DynamicLights=True", vbLf & "DynamicLights=False"), form.tbOutput.Text)
        form.Close()
    End Sub

End Class
