' Loads a game graphics settings text file found under the user's Documents folder. It shows the
' true/false keys as radio-button pairs and four numeric keys as text boxes, then writes the
' edited values back. At load the whole file is read into setFileData, and each RLSetting's Store
' gets the text between its key and the next CRLF; the controls are then set from Store. The
' Output button splices the control values back into setFileData key by key and shows the result
' in tbOutput, and Save writes tbOutput's text over the file, clearing and then setting its
' read-only attribute around the write. The Default and Lowest menu items only reset the controls,
' so a change reaches disk only after Output and then Save, and every handler pairs settings with
' radio buttons by position, so those lists must keep matching order.
Imports System.IO

Public Class MainForm

    'Global variables
    Dim FileName As String = "TASystemSettings.ini"
    ''' <summary>
    ''' Folder searched recursively at load for FileName, built under the user's Documents folder;
    ''' if it does not exist no search is made and FilePath stays empty.
    ''' </summary>
    Dim sDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Games\Rocket League\TAGame\Config\"
    ''' <summary>
    ''' Full path of the first match found at load; the empty string means not found, and Load,
    ''' Output and Save all test for it before touching the file.
    ''' </summary>
    Dim FilePath As String = ""
    ''' <summary>
    ''' Whole text of the settings file, read once at load; SaveScope and SaveScopeTB rewrite it in
    ''' place, so each edit works on the text left by the previous one, and a second Output click
    ''' edits already-edited text.
    ''' </summary>
    Dim setFileData As String = ""
    ''' <summary>
    ''' Holds the rebuilt text just before it is copied into setFileData.
    ''' </summary>
    Dim setFileDataNew As String = ""
    ''' <summary>
    ''' CRLF marks the end of a value: every read and write takes the value as the text between a
    ''' key and the first CRLF after that key, so the file must use CRLF line endings after each
    ''' key.
    ''' </summary>
    Dim newLine As String = vbCrLf

    'Rocket League Setting Objects as RLSetting Class
    Dim DynamicLightsO As RLSetting = New RLSetting("DynamicLights=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    ''' <summary>
    ''' Arguments follow the RLSetting constructor order: key with its trailing "=", Default preset
    ''' value, Lowest preset value, a third preset value, then an empty Store that the Load handler
    ''' fills from the file.
    ''' </summary>
    Dim LightEnvironmentShadowsO As RLSetting = New RLSetting("LightEnvironmentShadows=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim CompositeDynamicLightsO As RLSetting = New RLSetting("CompositeDynamicLights=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim SHSecondaryLightingO As RLSetting = New RLSetting("SHSecondaryLighting=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim DirectionalLightmapsO As RLSetting = New RLSetting("DirectionalLightmaps=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim DistortionO As RLSetting = New RLSetting("Distortion=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim FilteredDistortionO As RLSetting = New RLSetting("FilteredDistortion=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim SpeedTreeLeavesO As RLSetting = New RLSetting("SpeedTreeLeaves=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim SpeedTreeFrondsO As RLSetting = New RLSetting("SpeedTreeFronds=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim FogVolumesO As RLSetting = New RLSetting("FogVolumes=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim FloatingPointRenderTargetsO As RLSetting = New RLSetting("FloatingPointRenderTargets=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim OneFrameThreadLagO As RLSetting = New RLSetting("OneFrameThreadLag=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowRadialBlurO As RLSetting = New RLSetting("AllowRadialBlur=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    ''' <summary>
    ''' Its Default preset is False, the same as its Lowest preset, so both menu items select the
    ''' False button for this setting.
    ''' </summary>
    Dim AllowSubsurfaceScatteringO As RLSetting = New RLSetting("AllowSubsurfaceScattering=", "False", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowImageReflectionsO As RLSetting = New RLSetting("AllowImageReflections=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowImageReflectionShadowingO As RLSetting = New RLSetting("AllowImageReflectionShadowing=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    ''' <summary>
    ''' Numeric settings keep their values as text; the presets copy these strings into the text
    ''' boxes unchanged, so Lowest shows 1 here and Default shows 16.
    ''' </summary>
    Dim MaxFilterBlurSampleCountO As RLSetting = New RLSetting("MaxFilterBlurSampleCount=", "16", "1", "16", "", New List(Of String), New Dictionary(Of String, String))
    Dim MaxDrawDistanceScaleO As RLSetting = New RLSetting("MaxDrawDistanceScale=", "1", "0", "1", "", New List(Of String), New Dictionary(Of String, String))
    Dim MaxAnisotropyO As RLSetting = New RLSetting("MaxAnisotropy=", "4", "0", "4", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowApexClothO As RLSetting = New RLSetting("AllowApexCloth=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim bAllowFracturedDamageO As RLSetting = New RLSetting("bAllowFracturedDamage=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowPerFrameSleepO As RLSetting = New RLSetting("AllowPerFrameSleep=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    Dim AllowPerFrameYieldO As RLSetting = New RLSetting("AllowPerFrameYield=", "True", "False", "True", "", New List(Of String), New Dictionary(Of String, String))
    ''' <summary>
    ''' Default 100 and Lowest 50; both at load and at save this key is matched at its second
    ''' occurrence in the file, not its first.
    ''' </summary>
    Dim ScreenPercentageO As RLSetting = New RLSetting("ScreenPercentage=", "100", "50", "100", "", New List(Of String), New Dictionary(Of String, String))

    'Rocket League Setting Objects as RLSetting Class STORED IN A LIST
    Dim RLList As List(Of RLSetting) = New List(Of RLSetting) From {DynamicLightsO, LightEnvironmentShadowsO, CompositeDynamicLightsO, SHSecondaryLightingO, DirectionalLightmapsO, DistortionO, FilteredDistortionO, SpeedTreeLeavesO, SpeedTreeFrondsO, FogVolumesO, FloatingPointRenderTargetsO, OneFrameThreadLagO, AllowRadialBlurO, AllowSubsurfaceScatteringO, AllowImageReflectionsO, AllowImageReflectionShadowingO, MaxFilterBlurSampleCountO, MaxDrawDistanceScaleO, MaxAnisotropyO, AllowApexClothO, bAllowFracturedDamageO, AllowPerFrameSleepO, AllowPerFrameYieldO, ScreenPercentageO}

    ''' <summary>
    ''' Finds and reads the file, parses a value into each setting's Store, then sets the radio
    ''' buttons and text boxes from Store; if no file is found only a message is shown and the
    ''' controls keep their designer state.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'path check
        If My.Computer.FileSystem.DirectoryExists(sDir) = True Then
            ' DirSearchFile gives the first path found, or an empty string when nothing matches,
            ' which the check below treats as not found.
            FilePath = DirSearchFile(sDir, FileName)
        End If

        If FilePath = "" Then
            'FilePath not found
            MessageBox.Show(FileName & " file not found! Program will not run properly.")
        Else
            'FilePath found

            'Opens File and reads into FileData
            OpenFile(FilePath)

            'Create List of RLSetting Class
            Dim rlsettinglist As List(Of RLSetting) = New List(Of RLSetting) From {DynamicLightsO, LightEnvironmentShadowsO, CompositeDynamicLightsO, SHSecondaryLightingO, DirectionalLightmapsO, DistortionO, FilteredDistortionO, SpeedTreeLeavesO, SpeedTreeFrondsO, FogVolumesO, FloatingPointRenderTargetsO, OneFrameThreadLagO, AllowRadialBlurO, AllowSubsurfaceScatteringO, AllowImageReflectionsO, AllowImageReflectionShadowingO, MaxFilterBlurSampleCountO, MaxDrawDistanceScaleO, MaxAnisotropyO, AllowApexClothO, bAllowFracturedDamageO, AllowPerFrameSleepO, AllowPerFrameYieldO, ScreenPercentageO}

            'LOOP through list and save value in RLSetting.Store
            For Each c In rlsettinglist

                ' "DynamicLights=" is also the tail of "CompositeDynamicLights=", so the first
                ' match is accepted only when the character before it is a line feed, meaning it
                ' starts a line; otherwise Store keeps its empty initial value and neither button
                ' is checked later.
                If c.FindString = "DynamicLights=" Then
                    Dim sFindstr As String = c.FindString
                    ' The key must not sit at index 0 of the text, because IndexOf - 1 would then
                    ' be -1 and Substring throws.
                    Dim charBeforeKey As String = setFileData.Substring(setFileData.IndexOf(sFindstr) - 1, 1)
                    If charBeforeKey = vbLf Then
                        ' Value is the text from just after the key up to the next CRLF; e.g. key
                        ' at index 100 with length 14 and CRLF at 118 gives Substring(114, 4),
                        ' which reads "True".
                        c.Store = setFileData.Substring(setFileData.IndexOf(sFindstr) + sFindstr.Length, setFileData.IndexOf(newLine, setFileData.IndexOf(sFindstr)) - (setFileData.IndexOf(sFindstr) + sFindstr.Length))
                    End If
                ElseIf c.FindString = "ScreenPercentage=" Then
                    Dim sFindstr As String = c.FindString
                    ' Searching again from one character past the first match finds the second
                    ' occurrence; the text must hold this key at least twice, or IndexOfSP is -1
                    ' and the Substring below throws.
                    Dim IndexOfSP As Integer = setFileData.IndexOf(sFindstr, setFileData.IndexOf(sFindstr) + 1)
                    ' Same slicing as ReturnScope but starting from the second occurrence: from
                    ' the end of the key to the next CRLF.
                    c.Store = setFileData.Substring(IndexOfSP + sFindstr.Length, setFileData.IndexOf(newLine, IndexOfSP) - (IndexOfSP + sFindstr.Length))
                ElseIf c.FindString <> "DynamicLights=" And c.FindString <> "ScreenPercentage=" Then
                    ' All other keys, the three other numeric ones included, take the value after
                    ' their first occurrence in the text.
                    c.Store = ReturnScope(setFileData, c.FindString, newLine)
                Else
                    If c.FindString <> "ScreenPercentage=" Then
                        c.Store = ReturnScope(setFileData, c.FindString, newLine)
                    End If
                End If

            Next

            'LOOP Create another list of all the True/False Settings only (specifically not including MaxFilterBlurSampleCount, MaxDrawDistanceScale, etc) rlsettinglist2
            Dim rlsettinglist2 As List(Of RLSetting) = New List(Of RLSetting) From {
                DynamicLightsO,
                LightEnvironmentShadowsO,
                CompositeDynamicLightsO,
                SHSecondaryLightingO,
                DirectionalLightmapsO,
                DistortionO,
                FilteredDistortionO,
                SpeedTreeLeavesO,
                SpeedTreeFrondsO,
                FogVolumesO,
                FloatingPointRenderTargetsO,
                OneFrameThreadLagO,
                AllowRadialBlurO,
                AllowSubsurfaceScatteringO,
                AllowImageReflectionsO,
                AllowImageReflectionShadowingO,
                AllowApexClothO,
                bAllowFracturedDamageO,
                AllowPerFrameSleepO,
                AllowPerFrameYieldO
            }

            ' Buttons come in True/False pairs in the same order as rlsettinglist2, so setting i
            ' owns items 2i (True) and 2i+1 (False); adding a setting needs both lists changed at
            ' matching positions.
            Dim rlsettingRB As List(Of RadioButton) = New List(Of RadioButton) From {
                rbDynamicLightsT,
                rbDynamicLightsF,
                rbLightEnvironmentShadowsT,
                rbLightEnvironmentShadowsF,
                rbCompositeDynamicLightsT,
                rbCompositeDynamicLightsF,
                rbSHSecondaryLightingT,
                rbSHSecondaryLightingF,
                rbDirectionalLightmapsT,
                rbDirectionalLightmapsF,
                rbDistortionT,
                rbDistortionF,
                rbFilteredDistortionT,
                rbFilteredDistortionF,
                rbSpeedTreeLeavesT,
                rbSpeedTreeLeavesF,
                rbSpeedTreeFrondsT,
                rbSpeedTreeFrondsF,
                rbFogVolumesT,
                rbFogVolumesF,
                rbFloatingPointRenderTargetsT,
                rbFloatingPointRenderTargetsF,
                rbOneFrameThreadLagT,
                rbOneFrameThreadLagF,
                rbAllowRadialBlurT,
                rbAllowRadialBlurF,
                rbAllowSubsurfaceScatteringT,
                rbAllowSubsurfaceScatteringF,
                rbAllowImageReflectionsT,
                rbAllowImageReflectionsF,
                rbAllowImageReflectionShadowingT,
                rbAllowImageReflectionShadowingF,
                rbAllowApexClothT,
                rbAllowApexClothF,
                rbbAllowFracturedDamageT,
                rbbAllowFracturedDamageF,
                rbAllowPerFrameSleepT,
                rbAllowPerFrameSleepF,
                rbAllowPerFrameYieldT,
                rbAllowPerFrameYieldF
            }

            ' 20 settings and 40 buttons, so i runs 0 to 19 and the highest button index used is
            ' 39.
            For i As Integer = 0 To rlsettinglist2.Count - 1
                ' E.g. i = 3 is SHSecondaryLightingO, paired with items 6 and 7,
                ' rbSHSecondaryLightingT and rbSHSecondaryLightingF.
                CheckRB(rlsettinglist2.Item(i), rlsettingRB.Item(i * 2), rlsettingRB.Item(i * 2 + 1))

            Next

            '---SCREEN PERCENTAGE MUST BE MANUALLY ADDED AND SAVED!!!---
            tbMaxFilterBlurSampleCount.Text = MaxFilterBlurSampleCountO.Store

            tbMaxDrawDistanceScale.Text = MaxDrawDistanceScaleO.Store

            tbMaxAnisotropy.Text = MaxAnisotropyO.Store

            ' ScreenPercentage was read from its second occurrence above, and SaveScopeTB writes
            ' back to that same occurrence.
            tbScreenPercentage.Text = ScreenPercentageO.Store


        End If

    End Sub

    ''' <summary>
    ''' Checks the True or False button of a pair from the setting's parsed Store. Only the exact
    ''' strings True, true, False and false match, so any other value, including an empty Store,
    ''' leaves both buttons as they were.
    ''' </summary>
    Function CheckRB(RLSettingObject As RLSetting, rbT As RadioButton, rbF As RadioButton)
        Dim rlstring = RLSettingObject.Store

        Dim dTrue As String = "True"
        Dim dTrueLower As String = "true"
        Dim dFalse As String = "False"
        Dim dFalseLower As String = "false"

        ' String comparison here is case-sensitive, so TRUE or a value with trailing spaces
        ' matches neither branch.
        If rlstring = dTrue Or rlstring = dTrueLower Then
            rbT.Checked = True
        ElseIf rlstring = dFalse Or rlstring = dFalseLower Then
            rbF.Checked = True
        End If
    End Function

    ''' <summary>
    ''' Returns the text between the first occurrence of findstring1 and the first findstring2 after
    ''' it; e.g. "...\r\nFogVolumes=False\r\n..." with "FogVolumes=" and CRLF gives "False". Both
    ''' strings must be present, since a -1 from IndexOf makes Substring or IndexOf throw. Matching
    ''' is a plain substring search, so the first occurrence is whatever text comes first, even
    ''' inside a longer key ending in the same characters.
    ''' </summary>
    Function ReturnScope(filedata As String, findstring1 As String, findstring2 As String)
        Return filedata.Substring((filedata.IndexOf(findstring1) + findstring1.Length), filedata.IndexOf(findstring2, filedata.IndexOf(findstring1)) - (filedata.IndexOf(findstring1) + findstring1.Length))
    End Function

    ''' <summary>
    ''' Clears the read-only attribute so the StreamWriter in btnSave_Click can open the file for
    ''' writing; called just before that write.
    ''' </summary>
    Function removereadonly(FilePath As String)
        ' Set a variable to the System.IO.FileInfo object of the file.
        Dim fileInfoObject As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)

        'set file read-only false (set file writeable)
        fileInfoObject.IsReadOnly = False
        fileInfoObject.Attributes = fileInfoObject.Attributes
    End Function

    ''' <summary>
    ''' Called only after the writer in btnSave_Click has closed the file, so between saves the file
    ''' stays read-only, which is why each save must clear the attribute first.
    ''' </summary>
    Function addreadonly(FilePath As String)
        ' Set a variable to the System.IO.FileInfo object of the file.
        Dim fileInfoObject As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)

        'set file read-only true (prevents file from being changed, just to tamper-proof setting)
        fileInfoObject.IsReadOnly = True
        fileInfoObject.Attributes = fileInfoObject.Attributes
    End Function

    ''' <summary>
    ''' Searches sDir and all its subfolders for files matching FileName, used as the GetFiles
    ''' wildcard pattern, and keeps the first path returned; returns an empty string when nothing
    ''' matches.
    ''' </summary>
    Function DirSearchFile(sDir As String, FileName As String)
        Dim fName As String = ""
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(sDir, FileIO.SearchOption.SearchAllSubDirectories, FileName)
            ' Once fName is set, later matches are skipped, though the loop still walks every
            ' result.
            If fName = "" Then fName = foundFile
        Next
        Return fName
    End Function

    ''' <summary>
    ''' Reads the whole file into setFileData; if the file is missing it only shows a message and
    ''' setFileData keeps its previous value, which at load is the empty string.
    ''' </summary>
    Function OpenFile(FilePath As String)
        If CheckFileExists(FilePath) Then

            'SOURCE: https://docs.microsoft.com/en-us/dotnet/visual-basic/developing-apps/programming/computer-resources/how-to-read-from-text-files
            Dim sr As StreamReader = New StreamReader(FilePath)
            ' ReadToEnd loads the whole file, so all later parsing and splicing happen on this one
            ' in-memory string and the file is not read again.
            setFileData = sr.ReadToEnd()
            sr.Close()
        Else
            MsgBox(FilePath & " file does not exist!")
        End If
    End Function

    ''' <summary>
    ''' Uses the VB Dir function, which returns the matched file name or an empty string when
    ''' nothing matches, and maps that to True or False.
    ''' </summary>
    Function CheckFileExists(FilePath As String) As Boolean
        Dim FileExists As String = ""
        Dim fileBool As Boolean = False
        FileExists = Dir(FilePath)

        If FileExists = "" Then
            fileBool = False
        Else
            fileBool = True
        End If
        Return fileBool
    End Function

    ''' <summary>
    ''' Opens a donation web page through the shell, normally in the default browser.
    ''' </summary>
    Private Sub DONATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DONATEToolStripMenuItem.Click
        'Button to open the donation web page
        Process.Start("https://donate.example/buy-a-coffee/")
    End Sub

    ''' <summary>
    ''' Opens a video channel page through the shell, normally in the default browser.
    ''' </summary>
    Private Sub llBELVILOR_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llBELVILOR.LinkClicked
        'Button to open the video channel
        Process.Start("https://www.youtube.com/channel/UCexamplechannel000000000")
    End Sub

    ''' <summary>
    ''' Rebuilds setFileData from the current controls and shows it in tbOutput without writing the
    ''' file; nothing happens when no file was found at load. The 20 true/false settings go through
    ''' SaveScope and the four numeric ones through SaveScopeTB.
    ''' </summary>
    Private Sub btnOutput_Click(sender As Object, e As EventArgs) Handles btnOutput.Click
        If FilePath <> "" Then
            ' Same 20 settings in the same order as the Load handler's list, so item i pairs with
            ' buttons 2i and 2i+1 below.
            Dim rlsettinglist = New List(Of RLSetting) From {
                DynamicLightsO,
                LightEnvironmentShadowsO,
                CompositeDynamicLightsO,
                SHSecondaryLightingO,
                DirectionalLightmapsO,
                DistortionO,
                FilteredDistortionO,
                SpeedTreeLeavesO,
                SpeedTreeFrondsO,
                FogVolumesO,
                FloatingPointRenderTargetsO,
                OneFrameThreadLagO,
                AllowRadialBlurO,
                AllowSubsurfaceScatteringO,
                AllowImageReflectionsO,
                AllowImageReflectionShadowingO,
                AllowApexClothO,
                bAllowFracturedDamageO,
                AllowPerFrameSleepO,
                AllowPerFrameYieldO
            }

            Dim rlsettingRB As List(Of RadioButton) = New List(Of RadioButton) From {
                rbDynamicLightsT,
                rbDynamicLightsF,
                rbLightEnvironmentShadowsT,
                rbLightEnvironmentShadowsF,
                rbCompositeDynamicLightsT,
                rbCompositeDynamicLightsF,
                rbSHSecondaryLightingT,
                rbSHSecondaryLightingF,
                rbDirectionalLightmapsT,
                rbDirectionalLightmapsF,
                rbDistortionT,
                rbDistortionF,
                rbFilteredDistortionT,
                rbFilteredDistortionF,
                rbSpeedTreeLeavesT,
                rbSpeedTreeLeavesF,
                rbSpeedTreeFrondsT,
                rbSpeedTreeFrondsF,
                rbFogVolumesT,
                rbFogVolumesF,
                rbFloatingPointRenderTargetsT,
                rbFloatingPointRenderTargetsF,
                rbOneFrameThreadLagT,
                rbOneFrameThreadLagF,
                rbAllowRadialBlurT,
                rbAllowRadialBlurF,
                rbAllowSubsurfaceScatteringT,
                rbAllowSubsurfaceScatteringF,
                rbAllowImageReflectionsT,
                rbAllowImageReflectionsF,
                rbAllowImageReflectionShadowingT,
                rbAllowImageReflectionShadowingF,
                rbAllowApexClothT,
                rbAllowApexClothF,
                rbbAllowFracturedDamageT,
                rbbAllowFracturedDamageF,
                rbAllowPerFrameSleepT,
                rbAllowPerFrameSleepF,
                rbAllowPerFrameYieldT,
                rbAllowPerFrameYieldF
            }

            For i As Integer = 0 To rlsettinglist.Count - 1
                ' setFileData is passed ByRef and is also assigned inside SaveScope, so each call
                ' splices into the text left by the previous call.
                SaveScope(setFileData, rlsettinglist.Item(i), rlsettingRB.Item(i * 2), rlsettingRB.Item(i * 2 + 1), rlsettinglist.Item(i).FindString, Me.newLine)

            Next
            SaveScopeTB(setFileData, MaxFilterBlurSampleCountO, tbMaxFilterBlurSampleCount, MaxFilterBlurSampleCountO.FindString, Me.newLine)
            SaveScopeTB(setFileData, MaxDrawDistanceScaleO, tbMaxDrawDistanceScale, MaxDrawDistanceScaleO.FindString, Me.newLine)
            SaveScopeTB(setFileData, MaxAnisotropyO, tbMaxAnisotropy, MaxAnisotropyO.FindString, Me.newLine)
            SaveScopeTB(setFileData, ScreenPercentageO, tbScreenPercentage, ScreenPercentageO.FindString, Me.newLine)

            ' tbOutput can still be edited by hand after this; Save writes whatever the box then
            ' holds, not setFileData.
            tbOutput.Text = setFileData


            lblStatus.Text = "STATUS: Settings outputted to textbox."
        End If
    End Sub

    ''' <summary>
    ''' Replaces one true/false key's value in the text with the state of its radio pair. It keeps
    ''' everything before the first match of the key, then writes the key plus "True" or "False",
    ''' then everything from the next CRLF on; e.g. "...\r\nFogVolumes=True\r\n..." with the False
    ''' button checked becomes "...\r\nFogVolumes=False\r\n...".
    ''' </summary>
    Function SaveScope(ByRef filedata As String, rl As RLSetting, rbT As RadioButton, rbF As RadioButton, findstring1 As String, findstring2 As String)
        If findstring1 <> "DynamicLights=" Then
            'Finds the Substrings and assigns the variables
            Dim output1 = filedata.Substring(0, filedata.IndexOf(findstring1))
            ' Starts at the first CRLF after the key, so the old value between key and line break
            ' is dropped and the line break itself is kept.
            Dim output2 = filedata.Substring(filedata.IndexOf(findstring2, filedata.IndexOf(findstring1)))

            'Finds the setting from the radiobutton to save in output3
            Dim output3 = ""
            ' If neither button is checked, output3 stays empty and the key is written with no
            ' value after the "=".
            If rbT.Checked = True Then
                output3 = "True"
            ElseIf rbF.Checked = True Then
                output3 = "False"
            End If

            'Takes Objects and adds them together as a string
            Dim StringToReplace = rl.FindString & output3

            'Adds all the strings back together for a new output to set to Global setFileData
            setFileDataNew = output1 & StringToReplace & output2
            setFileData = setFileDataNew


        ElseIf findstring1 = "DynamicLights=" Then

            ' Same line-start test as in the Load handler: if the first "DynamicLights=" is not at
            ' the start of a line, the text is left unchanged.
            Dim charBeforeKey = filedata.Substring(filedata.IndexOf(findstring1) - 1, 1)
            If charBeforeKey = vbLf Then
                'Finds the Substrings and assigns the variables
                Dim output1 = filedata.Substring(0, filedata.IndexOf(findstring1))
                Dim output2 = filedata.Substring(filedata.IndexOf(findstring2, filedata.IndexOf(findstring1)))

                'Finds the setting from the radiobutton to save in output3
                Dim output3 = ""
                If rbT.Checked = True Then
                    output3 = "True"
                ElseIf rbF.Checked = True Then
                    output3 = "False"
                End If

                'Takes Objects and adds them together as a string
                Dim StringToReplace = rl.FindString & output3

                'Adds all the strings back together for a new output to set to Global setFileData
                setFileDataNew = output1 & StringToReplace & output2
                setFileData = setFileDataNew
            End If
        End If

    End Function

    ''' <summary>
    ''' Replaces a numeric key's value with the text box contents exactly as typed, with no number
    ''' or range check; e.g. "MaxAnisotropy=4" becomes "MaxAnisotropy=2" when the box holds 2. Only
    ''' the first occurrence is used, except for "ScreenPercentage=", which uses the second.
    ''' </summary>
    Function SaveScopeTB(ByRef filedata As String, rl As RLSetting, rltb As TextBox, findstring1 As String, findstring2 As String)
        If findstring1 <> "ScreenPercentage=" Then
            Dim output1 = filedata.Substring(0, filedata.IndexOf(findstring1))
            Dim output2 = filedata.Substring(filedata.IndexOf(findstring2, filedata.IndexOf(findstring1)))
            Dim output3 = rl.FindString & rltb.Text

            setFileDataNew = output1 & output3 & output2

            setFileData = setFileDataNew

        ElseIf findstring1 = "ScreenPercentage=" Then
            ' Second occurrence, the same one the Load handler read, so the value shown in the box
            ' is written back to the same line.
            Dim ScreenPercentageStart As Integer = filedata.IndexOf(findstring1, filedata.IndexOf(findstring1) + 1)
            Dim output1 = filedata.Substring(0, ScreenPercentageStart)
            Dim output2 = filedata.Substring(filedata.IndexOf(findstring2, ScreenPercentageStart))
            Dim output3 = rl.FindString & rltb.Text

            setFileDataNew = output1 & output3 & output2

            setFileData = setFileDataNew
        End If

    End Function

    ''' <summary>
    ''' Writes tbOutput's text over the whole file, with read-only cleared before and set again
    ''' after; it refuses when no file was found or tbOutput is empty, so Output must be clicked
    ''' first.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'SOURCE: https://docs.microsoft.com/en-us/dotnet/visual-basic/developing-apps/programming/computer-resources/how-to-write-text-to-files?redirectedfrom=MSDN
        If FilePath <> "" Then
            If tbOutput.Text <> "" Then
                'remove read-only
                'Saves tbOutput to FilePath via writer
                'add read-only
                removereadonly(FilePath)

                ' StreamWriter(path) replaces the file's contents rather than appending, and
                ' writes UTF-8 text.
                Dim writer As New System.IO.StreamWriter(FilePath)
                writer.Write(tbOutput.Text)
                writer.Close()

                ' Runs only if the write above completed; an exception from the writer skips this,
                ' leaving the file writable and the status unchanged.
                addreadonly(FilePath)
                lblStatus.Text = "STATUS: SAVED - " & FileName
            Else
                MsgBox("Textbox is empty. Click Output button first.")
            End If
        Else
            MsgBox(FileName & " not found.")
        End If
    End Sub

    ''' <summary>
    ''' Loads the Default preset into the controls only; Store, setFileData and the file stay as
    ''' they were until Output and then Save are clicked.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefaultToolStripMenuItem.Click
        Dim rlsettinglist = New List(Of RLSetting) From {
                DynamicLightsO,
                LightEnvironmentShadowsO,
                CompositeDynamicLightsO,
                SHSecondaryLightingO,
                DirectionalLightmapsO,
                DistortionO,
                FilteredDistortionO,
                SpeedTreeLeavesO,
                SpeedTreeFrondsO,
                FogVolumesO,
                FloatingPointRenderTargetsO,
                OneFrameThreadLagO,
                AllowRadialBlurO,
                AllowSubsurfaceScatteringO,
                AllowImageReflectionsO,
                AllowImageReflectionShadowingO,
                AllowApexClothO,
                bAllowFracturedDamageO,
                AllowPerFrameSleepO,
                AllowPerFrameYieldO
            }

        Dim rlsettingRB As List(Of RadioButton) = New List(Of RadioButton) From {
                rbDynamicLightsT,
                rbDynamicLightsF,
                rbLightEnvironmentShadowsT,
                rbLightEnvironmentShadowsF,
                rbCompositeDynamicLightsT,
                rbCompositeDynamicLightsF,
                rbSHSecondaryLightingT,
                rbSHSecondaryLightingF,
                rbDirectionalLightmapsT,
                rbDirectionalLightmapsF,
                rbDistortionT,
                rbDistortionF,
                rbFilteredDistortionT,
                rbFilteredDistortionF,
                rbSpeedTreeLeavesT,
                rbSpeedTreeLeavesF,
                rbSpeedTreeFrondsT,
                rbSpeedTreeFrondsF,
                rbFogVolumesT,
                rbFogVolumesF,
                rbFloatingPointRenderTargetsT,
                rbFloatingPointRenderTargetsF,
                rbOneFrameThreadLagT,
                rbOneFrameThreadLagF,
                rbAllowRadialBlurT,
                rbAllowRadialBlurF,
                rbAllowSubsurfaceScatteringT,
                rbAllowSubsurfaceScatteringF,
                rbAllowImageReflectionsT,
                rbAllowImageReflectionsF,
                rbAllowImageReflectionShadowingT,
                rbAllowImageReflectionShadowingF,
                rbAllowApexClothT,
                rbAllowApexClothF,
                rbbAllowFracturedDamageT,
                rbbAllowFracturedDamageF,
                rbAllowPerFrameSleepT,
                rbAllowPerFrameSleepF,
                rbAllowPerFrameYieldT,
                rbAllowPerFrameYieldF
            }

        For i As Integer = 0 To rlsettinglist.Count - 1
            ' "d" makes CheckRBSelection read each setting's DefaultStore.
            CheckRBSelection(rlsettinglist.Item(i), rlsettingRB.Item(i * 2), rlsettingRB.Item(i * 2 + 1), "d")

        Next

        ' Default values: 16, 1, 4 and 100 for the four boxes.
        tbMaxFilterBlurSampleCount.Text = MaxFilterBlurSampleCountO.DefaultStore
        tbMaxDrawDistanceScale.Text = MaxDrawDistanceScaleO.DefaultStore
        tbMaxAnisotropy.Text = MaxAnisotropyO.DefaultStore
        tbScreenPercentage.Text = ScreenPercentageO.DefaultStore


        lblStatus.Text = "STATUS: Default preset loaded."
    End Sub

    ''' <summary>
    ''' Selects a radio button from a preset: st "d" reads DefaultStore, "l" reads LowestStore, and
    ''' any other code does nothing. The same case-sensitive matching as CheckRB applies, and only
    ''' the matching button is set here, the other is not touched.
    ''' </summary>
    Function CheckRBSelection(RLSettingObject As RLSetting, rbT As RadioButton, rbF As RadioButton, st As String) ' rlsetting, rbT, rbF

        Dim dTrue As String = "True"
        Dim dTrueLower As String = "true"
        Dim dFalse As String = "False"
        Dim dFalseLower As String = "false"

        If st = "d" Then
            Dim rlstring = RLSettingObject.DefaultStore

            If rlstring = dTrue Or rlstring = dTrueLower Then
                rbT.Checked = True
            ElseIf rlstring = dFalse Or rlstring = dFalseLower Then
                rbF.Checked = True
            End If
        ElseIf st = "l" Then
            Dim rlstring = RLSettingObject.LowestStore

            If rlstring = dTrue Or rlstring = dTrueLower Then
                rbT.Checked = True
            ElseIf rlstring = dFalse Or rlstring = dFalseLower Then
                rbF.Checked = True
            End If
        End If


    End Function

    ''' <summary>
    ''' Loads the Lowest preset into the controls only; as with Default, nothing is written until
    ''' Output and Save are clicked.
    ''' </summary>
    Private Sub LowestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LowestToolStripMenuItem.Click
        Dim rlsettinglist = New List(Of RLSetting) From {
                DynamicLightsO,
                LightEnvironmentShadowsO,
                CompositeDynamicLightsO,
                SHSecondaryLightingO,
                DirectionalLightmapsO,
                DistortionO,
                FilteredDistortionO,
                SpeedTreeLeavesO,
                SpeedTreeFrondsO,
                FogVolumesO,
                FloatingPointRenderTargetsO,
                OneFrameThreadLagO,
                AllowRadialBlurO,
                AllowSubsurfaceScatteringO,
                AllowImageReflectionsO,
                AllowImageReflectionShadowingO,
                AllowApexClothO,
                bAllowFracturedDamageO,
                AllowPerFrameSleepO,
                AllowPerFrameYieldO
            }

        Dim rlsettingRB As List(Of RadioButton) = New List(Of RadioButton) From {
                rbDynamicLightsT,
                rbDynamicLightsF,
                rbLightEnvironmentShadowsT,
                rbLightEnvironmentShadowsF,
                rbCompositeDynamicLightsT,
                rbCompositeDynamicLightsF,
                rbSHSecondaryLightingT,
                rbSHSecondaryLightingF,
                rbDirectionalLightmapsT,
                rbDirectionalLightmapsF,
                rbDistortionT,
                rbDistortionF,
                rbFilteredDistortionT,
                rbFilteredDistortionF,
                rbSpeedTreeLeavesT,
                rbSpeedTreeLeavesF,
                rbSpeedTreeFrondsT,
                rbSpeedTreeFrondsF,
                rbFogVolumesT,
                rbFogVolumesF,
                rbFloatingPointRenderTargetsT,
                rbFloatingPointRenderTargetsF,
                rbOneFrameThreadLagT,
                rbOneFrameThreadLagF,
                rbAllowRadialBlurT,
                rbAllowRadialBlurF,
                rbAllowSubsurfaceScatteringT,
                rbAllowSubsurfaceScatteringF,
                rbAllowImageReflectionsT,
                rbAllowImageReflectionsF,
                rbAllowImageReflectionShadowingT,
                rbAllowImageReflectionShadowingF,
                rbAllowApexClothT,
                rbAllowApexClothF,
                rbbAllowFracturedDamageT,
                rbbAllowFracturedDamageF,
                rbAllowPerFrameSleepT,
                rbAllowPerFrameSleepF,
                rbAllowPerFrameYieldT,
                rbAllowPerFrameYieldF
            }

        For i As Integer = 0 To rlsettinglist.Count - 1
            ' "l" makes CheckRBSelection read each setting's LowestStore.
            CheckRBSelection(rlsettinglist.Item(i), rlsettingRB.Item(i * 2), rlsettingRB.Item(i * 2 + 1), "l")

        Next

        ' Lowest values: 1, 0, 0 and 50 for the four boxes.
        tbMaxFilterBlurSampleCount.Text = MaxFilterBlurSampleCountO.LowestStore
        tbMaxDrawDistanceScale.Text = MaxDrawDistanceScaleO.LowestStore
        tbMaxAnisotropy.Text = MaxAnisotropyO.LowestStore
        tbScreenPercentage.Text = ScreenPercentageO.LowestStore


        lblStatus.Text = "STATUS: Lowest preset loaded."
    End Sub

    'Rocket League Setting as a general RLSetting class
    Public Class RLSetting

        ''' <summary>
        ''' Key text including its trailing "=", used both to find the value at load and to rebuild
        ''' the line at save.
        ''' </summary>
        Public Property FindString As String
        ''' <summary>
        ''' Preset value shown by the Default menu item.
        ''' </summary>
        Public Property DefaultStore As String
        ''' <summary>
        ''' Preset value shown by the Lowest menu item.
        ''' </summary>
        Public Property LowestStore As String
        Public Property UltraStore As String

        ''' <summary>
        ''' Value parsed from the file at load; it starts empty and is not updated when the controls
        ''' change or when setFileData is rewritten.
        ''' </summary>
        Public Property Store As String
        Public Property StoreList As List(Of String)
        Public Property StoreDict As Dictionary(Of String, String)

        ''' <summary>
        ''' Copies each argument into the matching property in order; the list and dictionary
        ''' instances are kept as passed, so each setting holds the ones created for it.
        ''' </summary>
        Public Sub New(ByVal newFindString As String, ByVal newDefaultStore As String, ByVal newLowestStore As String, ByVal newUltraStore As String, ByVal newStore As String, ByVal newStoreList As List(Of String), ByVal newStoreDict As Dictionary(Of String, String))
            FindString = newFindString
            DefaultStore = newDefaultStore
            LowestStore = newLowestStore
            UltraStore = newUltraStore
            Store = newStore
            StoreList = newStoreList
            StoreDict = newStoreDict
        End Sub

    End Class

End Class
