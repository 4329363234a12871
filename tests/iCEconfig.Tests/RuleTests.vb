''' <summary>
''' The file formats that Options reads and writes, and the branches of update_form that the job
''' tests do not take.
''' </summary>
Public Class RuleTests
    Inherits GameTest

    ''' <summary>
    ''' The first nine lines are read; the rest would lose its value if read as a define, and comes back as it is.
    ''' </summary>
    <Fact>
    Public Sub ShaderFormat_ReadsEachLineKindAndWritesItBack()
        File.WriteAllText("s.fx", String.Join(vbLf, "// note", "#define ON", "//#define OFF", "#define" & vbTab & "TAB", "int Count = 8;", "float Amount = 0.75;", "float2 Offset = float2(1.5, 2);", "return x;", "", "#define LATE 1") & vbLf)
        Dim fx As New Options
        ' Only nine lines are read, so the tenth line, "#define LATE 1", stays plain text.
        fx.lireFichierFx("s.fx", 9)
        Assert.Equal(True, fx("ON").data(0))
        Assert.Equal(False, fx("OFF").data(0))
        Assert.Equal(True, fx("TAB").data(0))
        ' Values keep the raw spacing they were read with, as "8 " and " 2" show.
        Assert.Equal("8 ", fx("Count").data(0))
        Assert.Equal("0.75", fx("Amount").data(0))
        Assert.Equal({"1.5", " 2"}, fx("Offset").data.ToArray())
        ' A line of no known kind is keyed "Ligne" plus its zero-based index: "return x;" is the
        ' eighth line, index 7.
        Assert.Equal("return x;", fx("Ligne7").data(0))
        ' LATE has an entry, but its data is Nothing because it lies beyond the nine lines read.
        Assert.Null(fx("LATE").data)

        fx("ON").data(0) = "false"
        fx("OFF").data(0) = "True"
        fx("Count").data(0) = "12"
        ' Flags are set as text in either case, and "1,25" is written back as "1.25". The tabbed
        ' define is written back with a space.
        fx("Amount").data(0) = "1,25"
        fx("Offset").data(1) = "0,5"
        fx.ecrireFichierFx("s.fx")
        Assert.Equal(String.Join(vbLf, "// note", "//#define ON", "#define OFF", "#define TAB", "int Count = 12;", "float Amount = 1.25;", "float2 Offset = float2(1.5, 0.5);", "return x;", "", "#define LATE 1") & vbLf, Text("s.fx"))
    End Sub

    <Fact>
    Public Sub IniFormat_KeepsCommentsSectionsAndKeysAndDropsOtherLines()
        ' "; other" is neither a comment, a section nor a key, so it is dropped, while the blank
        ' line is kept.
        File.WriteAllText("c.ini", String.Join(vbLf, "// top", "[A]", "One=1", "", "; other", "[B]", "Two=2", "Three=") & vbLf)
        Dim ini As New Options
        ini.lireFichierINI("c.ini")
        ' Each section's data(0) holds a key-to-value dictionary, and "Three=" yields an empty
        ' string.
        Dim b As Dictionary(Of String, String) = ini("B").data(0)
        Assert.Equal("", b("Three"))

        b("Two") = "20"
        ini.ecrireFichierINI("c.ini")
        ' The writer ends [B] with a blank line, hence the final "".
        Assert.Equal(String.Join(vbLf, "// top", "[A]", "One=1", "", "[B]", "Two=20", "Three=", "") & vbLf, Text("c.ini"))
    End Sub

    <Fact>
    Public Sub UpdateForm_ReadsTheProxyInAnyCaseAndChecksNoQualityForAnUnknownSsao()
        ' The proxy is written in lowercase and SizeScale as 0.40. SMAA must still be checked, and
        ' since no SSAO quality matches 0.40, none of them is checked.
        File.WriteAllText("iceconfig.ini", Text("iceconfig.ini").Replace("SMAA.dll", "smaa.dll").Replace("SizeScale=0.4", "SizeScale=0.40"))
        Dim form As Form1 = Open()
        Assert.True(form.SMAA.Checked)
        Assert.False(form.SSAOLOW.Checked Or form.SSAOMID.Checked Or form.SSAOHI.Checked Or form.SSAOULTRA.Checked)
    End Sub
End Class
