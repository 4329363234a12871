''' <summary>
''' One test a job, through Form1 as a user drives it: controls used, Save (Button1) pressed, and
''' the written files read back or a new Form1 opened on them.
''' </summary>
Public Class JobTests
    Inherits GameTest

    ''' <summary>The four live files, in the order Save writes them.</summary>
    Private Shared ReadOnly names As String() = {"iceconfig.ini", "iceshader.fx", "option.txt", "icebloom.fx"}

    <Fact>
    Public Sub Start_ShowsTheValuesOfTheFourFiles()
        ' Open shows the form, so these checks see what Load read from the four stub files that
        ' GameTest copied into the working folder.
        Dim form As Form1 = Open()
        Assert.True(form.CYCLIC_OFF.Checked)
        Assert.True(form.SSAOMID.Checked)
        Assert.True(form.SMAA.Checked)
        Assert.Equal(0.4D, form.DOFBLUR.Value)
        Assert.True(form.SHARPON.Checked)
        Assert.True(form.LF_ON.Checked)
    End Sub

    <Fact>
    Public Sub DepthOfField_WritesItsDefinesAndBlur()
        Dim form As Form1 = Open()
        ' In the first round RadioButton2 turns depth of field off, DDOF_ON turns autofocus on and
        ' LQDOF picks normal quality. The expected lines below show each choice only toggling the
        ' "//" in front of its define. The second round reverses all three.
        form.RadioButton2.PerformClick()
        form.DDOF_ON.PerformClick()
        form.LQDOF.PerformClick()
        form.DOFBLUR.Value = 0.7D
        form.Button1.PerformClick()
        ' Has matches whole lines, so "float BlurIntensity = 0.7;" also shows that the blur is
        ' written with a point and with no extra digits.
        Has("iceshader.fx", "//#define DEPTH_OF_FIELD", "#define AUTOFOCUS", "//#define DOF_HIGH_QUALITY", "#define DOF_NORMAL_QUALITY", "float BlurIntensity = 0.7;")

        ' The same form is reused, so this Save overwrites the first one's output. The blur is
        ' left as it was and is not checked again.
        form.RadioButton1.PerformClick()
        form.DDOF_OFF.PerformClick()
        form.HQDOF.PerformClick()
        form.Button1.PerformClick()
        Has("iceshader.fx", "#define DEPTH_OF_FIELD", "//#define AUTOFOCUS", "#define DOF_HIGH_QUALITY", "//#define DOF_NORMAL_QUALITY")
    End Sub

    <Fact>
    Public Sub Bloom_WritesAmountAndLensFlare()
        Dim form As Form1 = Open()
        form.TabControl1.SelectedTab = form.Bloom
        ' Bloom amount is written to iceshader.fx while lens flare goes to icebloom.fx, so one
        ' Save must write both files.
        form.NumericUpDown1.Value = 2.5D
        form.LF_OFF.PerformClick()
        form.Button1.PerformClick()
        Has("iceshader.fx", "float BloomAmountMix = 2.5;")
        Has("icebloom.fx", "//#define LENSFLARE")

        form.LF_ON.PerformClick()
        form.Button1.PerformClick()
        Has("icebloom.fx", "#define LENSFLARE")
    End Sub

    <Fact>
    Public Sub ColorAndImage_WritesItsValuesAndTonemapping()
        Dim form As Form1 = Open()
        form.TabControl1.SelectedTab = form.Color
        form.Saturation.Value = 0.5D
        ' Values with two decimals, 0.75 and 2.25, check that the written number keeps both
        ' digits.
        form.Contrast.Value = 0.75D
        form.Exposure.Value = 2.25D
        form.TONEMAP_ON.PerformClick()
        form.Button1.PerformClick()
        Has("iceshader.fx", "float Saturation = 0.5;", "float AddContrast = 0.75;", "float AdaptationValue = 2.25;", "#define FILMICCURVE")

        ' RadioButton7 is the choice that comments FILMICCURVE out, as the last Has shows.
        form.RadioButton7.PerformClick()
        form.Button1.PerformClick()
        Has("iceshader.fx", "//#define FILMICCURVE")
    End Sub

    ''' <summary>
    ''' Each round's choices are saved and must be checked again in a new Form1; No AA among them.
    ''' </summary>
    <Fact>
    Public Sub Performance_ChoicesComeBackAfterSaveAndRestart()
        ' The files stay in Folder for the whole test, so each round starts from what the round
        ' before it saved. The last round clicks only SSAOMID, so that one change has to survive
        ' on its own.
        For Each round As String() In {({"SSAOLOW", "SHADOWLOW", "NOAA", "SSAO_OFF"}), ({"SSAOULTRA", "SHADOWHI", "FXAA", "SSAO_ON"}), ({"SSAOHI", "SHADOWMID", "SMAA"}), ({"SSAOMID"})}
            Dim form As Form1 = Open()
            form.TabControl1.SelectedTab = form.Perf
            For Each name As String In round
                ' Find with True searches nested children, which reaches buttons inside tab pages.
                ' The (0) takes the first match and throws if the name is absent.
                DirectCast(form.Controls.Find(name, True)(0), RadioButton).PerformClick()
            Next
            form.Button1.PerformClick()

            ' A second Form1 loads the files just written. Both forms stay open until Dispose.
            Dim again As Form1 = Open()
            For Each name As String In round
                ' The control name is the assertion message, so a failure shows which choice was
                ' lost.
                Assert.True(DirectCast(again.Controls.Find(name, True)(0), RadioButton).Checked, name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Options_WritesGrainSharpeningBlackBarsAndMotionBlur()
        Dim form As Form1 = Open()
        ' Grain and sharpening are written to option.txt, while black bars and motion blur are
        ' written to iceshader.fx.
        form.TabControl1.SelectedTab = form.TabPage4
        form.FILMON.PerformClick()
        form.SHARPOFF.PerformClick()
        form.BLACKON.PerformClick()
        ' MBGRAINY defines AlternativeMB and comments NormalMB out. MBNORMAL below does the
        ' reverse.
        form.MBGRAINY.PerformClick()
        form.Button1.PerformClick()
        Has("option.txt", "#define ENOISE", "//#define ESHARPENING")
        Has("iceshader.fx", "#define BLACKBARS", "//#define NormalMB", "#define AlternativeMB")

        form.FILMOFF.PerformClick()
        form.SHARPON.PerformClick()
        form.BLACKOFF.PerformClick()
        form.MBNORMAL.PerformClick()
        form.Button1.PerformClick()
        Has("option.txt", "//#define ENOISE", "#define ESHARPENING")
        Has("iceshader.fx", "//#define BLACKBARS", "#define NormalMB", "//#define AlternativeMB")
    End Sub

    <Fact>
    Public Sub InGameEditing_WarnsWhenTurnedOnAndWritesCyclicReading()
        Dim form As Form1 = Open()
        ' Turning in-game editing on must open exactly one message box. Dialogs closes it so that
        ' PerformClick can return.
        Assert.Equal(1, Dialogs(AddressOf form.CYCLIC_ON.PerformClick))
        form.Button1.PerformClick()
        Has("iceconfig.ini", "CyclicConfigReading=true")

        ' Turning it off is expected to raise no box, which is why it runs without Dialogs.
        form.CYCLIC_OFF.PerformClick()
        form.Button1.PerformClick()
        Has("iceconfig.ini", "CyclicConfigReading=false")
    End Sub

    ''' <summary>
    ''' The files are deleted once read, so that Save must write each; iceshader.fx gets lines that
    ''' Options does not edit (a digit in a name, a sign, a function, a define's value), and text
    ''' past the 153 lines read that it would change if it read it.
    ''' </summary>
    <Fact>
    Public Sub Save_WritesAllFourFilesBackAndKeepsWhatItDoesNotEdit()
        ' The first seven appended lines are kinds that Options leaves unchanged. The 131 line
        ' feeds then push "#define LATE 1" and "float Late=3;", joined by a CRLF, past the lines
        ' that are read, so both must come back untouched.
        File.AppendAllText("iceshader.fx", "int Samples = 8;" & vbLf & "float2 Offset = float2(1.5, 2.0);" & vbLf & "float4 PS() : COLOR { return 0; }" & vbLf &
                           "float Bloom2Mix = 1.5;" & vbLf & "float Bias = -0.5;" & vbLf & "float Luma(float3 c) { return c.g; }" & vbLf & "#define SAMPLES 8" & vbLf &
                           StrDup(131, vbLf) & "#define LATE 1" & vbCrLf & "float Late=3;")
        ' The snapshot is taken before Load, so it holds the exact input.
        Dim before As String() = names.Select(AddressOf Text).ToArray()
        Dim form As Form1 = Open()
        ' The files are deleted after Load, so Save has to create each of them from what the form
        ' holds.
        Array.ForEach(names, AddressOf File.Delete)
        form.Button1.PerformClick()

        ' The ini writer ends each section with a blank line.
        Assert.Equal(before(0) & vbLf, Text(names(0)))
        ' The other three files must match byte for byte, appended text included.
        Assert.Equal(before.Skip(1), names.Skip(1).Select(AddressOf Text))
    End Sub

    <Fact>
    Public Sub SetDefault_ShowsTheDefaultsAndWritesThemOnSave()
        ' Snapshot of the live files, so the test can show that Button2 changes only the form
        ' until Save.
        Dim live As String() = names.Select(AddressOf Text).ToArray()
        Dim form As Form1 = Open()
        ' The defaults turn in-game editing on, which warns.
        Assert.Equal(1, Dialogs(AddressOf form.Button2.PerformClick))
        Assert.True(form.CYCLIC_ON.Checked)
        Assert.True(form.SSAOHI.Checked)
        Assert.True(form.FXAA.Checked)
        Assert.True(form.RadioButton2.Checked)
        Assert.Equal(1.5D, form.NumericUpDown1.Value)
        Assert.True(form.FILMON.Checked)
        Assert.True(form.LF_OFF.Checked)
        ' The live files are still unchanged after the defaults were applied to the form.
        Assert.Equal(live, names.Select(AddressOf Text))

        form.Button1.PerformClick()
        ' The default ini gains one trailing vbLf, the same blank line the ini writer adds after
        ' each section.
        Assert.Equal(Text("default/iceconfigdef.ini") & vbLf, Text("iceconfig.ini"))
        Assert.Equal({"default/iceshaderdef.fx", "default/optiondef.txt", "default/icebloomdef.fx"}.Select(AddressOf Text), names.Skip(1).Select(AddressOf Text))
    End Sub
End Class
