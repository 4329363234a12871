''' <summary>
''' Loads four configuration files into Options objects, shows their values on radio buttons and
''' numeric inputs, and saves them back on demand. Form1_Load reads the files and then calls
''' update_form to push every value into its control. Each control handler writes its setting back
''' into the matching in-memory entry, and Button1 writes all four files, while Button2 reloads from
''' the default copies and refreshes the controls. The four Options fields are the only state the
''' handlers share, and they stay Nothing until Load assigns them, which is why each handler checks
''' IsNothing before touching them.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Sections of iceconfig.ini. For each section used here, data(0) is a key/value Dictionary, so
    ''' settings are read and changed by key inside that dictionary.
    ''' </summary>
    Private fichierINI As Options
    ''' <summary>
    ''' Entries of iceshader.fx. For each entry used here, data(0) holds the value as a string, and
    ''' it is read with Boolean.Parse or tryParse.
    ''' </summary>
    Private fichierFX As Options
    ''' <summary>
    ''' Entries of icebloom.fx. Only LENSFLARE is read or written through this field.
    ''' </summary>
    Private fichierBloomFX As Options
    ''' <summary>
    ''' Entries of option.txt. Only ENOISE and ESHARPENING are read or written through this field.
    ''' </summary>
    Private fichierTXT As Options

    ''' <summary>
    ''' Copies the current in-memory values onto the controls and is called after each load. A
    ''' missing key throws KeyNotFoundException. A value that is not "true" or "false" in any letter
    ''' case throws FormatException from Boolean.Parse. Setting Checked or Value here fires the
    ''' CheckedChanged and ValueChanged handlers, which write the same values back because the
    ''' fields are already assigned.
    ''' </summary>
    Private Sub update_form()

        Dim dicoEffect As Dictionary(Of String, String)
        Dim dicoGlobal As Dictionary(Of String, String)
        Dim dicoProxy As Dictionary(Of String, String)
        Dim dicoShadow As Dictionary(Of String, String)
        Dim dicoSsao As Dictionary(Of String, String)
        Dim tempstr As String
        Dim objoption As UneOption

        objoption = fichierINI.item("GLOBAL")
        dicoGlobal = objoption.data(0)
        ' Boolean.Parse ignores letter case, so the "True" and "true" strings written by the
        ' handlers both read back correctly.
        If Boolean.Parse(dicoGlobal("CyclicConfigReading")) Then
            CYCLIC_ON.Checked = True
        Else
            CYCLIC_OFF.Checked = True
        End If

        objoption = fichierINI.item("EFFECT")
        dicoEffect = objoption.data(0)
        If Boolean.Parse(dicoEffect("EnableAmbientOcclusion")) Then
            SSAO_ON.Checked = True
        Else
            SSAO_OFF.Checked = True
        End If

        objoption = fichierINI.item("SSAO_SSIL")
        dicoSsao = objoption.data(0)
        ' VB's And does not short-circuit, so all four keys are looked up even when the first
        ' comparison fails, and a missing key throws. Matching is by exact string, so "0.30" fits
        ' no preset; in that case no SSAO quality button is checked and the stored values stay as
        ' they are.
        If dicoSsao("SamplingQuality") = "2" And dicoSsao("SizeScale") = "0.3" And dicoSsao("SourceTexturesScale") = "0.3" And dicoSsao("FilterQuality") = "2" Then
            SSAOLOW.Checked = True
        ElseIf dicoSsao("SamplingQuality") = "1" And dicoSsao("SizeScale") = "0.4" And dicoSsao("SourceTexturesScale") = "0.4" And dicoSsao("FilterQuality") = "1" Then
            SSAOMID.Checked = True
        ElseIf dicoSsao("SamplingQuality") = "0" And dicoSsao("SizeScale") = "0.5" And dicoSsao("SourceTexturesScale") = "0.5" And dicoSsao("FilterQuality") = "0" Then
            SSAOHI.Checked = True
        ElseIf dicoSsao("SamplingQuality") = "-1" And dicoSsao("SizeScale") = "1" And dicoSsao("SourceTexturesScale") = "1" And dicoSsao("FilterQuality") = "0" Then
            SSAOULTRA.Checked = True
        End If

        objoption = fichierINI.item("SHADOW")
        dicoShadow = objoption.data(0)

        ' Any FilterQuality other than "2", "1" or "0" leaves all three shadow buttons unchecked.
        If dicoShadow("FilterQuality") = "2" Then
            SHADOWLOW.Checked = True
        ElseIf dicoShadow("FilterQuality") = "1" Then
            SHADOWMID.Checked = True
        ElseIf dicoShadow("FilterQuality") = "0" Then
            SHADOWHI.Checked = True
        End If

        objoption = fichierINI.item("PROXY")
        dicoProxy = objoption.data(0)
        ' The library name is uppercased before comparing, so "fxaa.dll" and "FXAA.dll" both
        ' select FXAA. An empty string selects no anti-aliasing, and any other name leaves all
        ' three buttons unchecked.
        If dicoProxy("ProxyLibrary").ToUpper = "FXAA.DLL" Then
            FXAA.Checked = True
        ElseIf dicoProxy("ProxyLibrary").ToUpper = "SMAA.DLL" Then
            SMAA.Checked = True
        ElseIf dicoProxy("ProxyLibrary") = "" Then
            NOAA.Checked = True
        End If

        objoption = fichierFX.item("DEPTH_OF_FIELD")
        ' RadioButton1 handles Click rather than CheckedChanged, so checking it here does not
        ' rewrite DEPTH_OF_FIELD.
        If Boolean.Parse(objoption.data(0)) Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If

        objoption = fichierFX.item("AUTOFOCUS")
        If Boolean.Parse(objoption.data(0)) Then
            DDOF_ON.Checked = True
        Else
            DDOF_OFF.Checked = True
        End If

        ' Only DOF_HIGH_QUALITY is read. DOF_NORMAL_QUALITY is assumed to be its opposite, which
        ' the HQDOF and LQDOF handlers keep true by always writing both keys.
        objoption = fichierFX.item("DOF_HIGH_QUALITY")
        If Boolean.Parse(objoption.data(0)) Then
            HQDOF.Checked = True
        Else
            LQDOF.Checked = True
        End If

        objoption = fichierFX.item("FILMICCURVE")
        If Boolean.Parse(objoption.data(0)) Then
            TONEMAP_ON.Checked = True
        Else
            RadioButton7.Checked = True
        End If

        ' Lens flare comes from the bloom file, not from fichierFX.
        objoption = fichierBloomFX.item("LENSFLARE")
        If Boolean.Parse(objoption.data(0)) Then
            LF_ON.Checked = True
        Else
            LF_OFF.Checked = True
        End If

        objoption = fichierFX.item("BloomAmountMix")
        tempstr = objoption.data(0)
        ' tryParse turns the stored text into a Decimal. Assigning Value throws
        ' ArgumentOutOfRangeException if the result falls outside the control's Minimum or
        ' Maximum.
        NumericUpDown1.Value = tryParse(tempstr)

        objoption = fichierFX.item("BlurIntensity")
        tempstr = objoption.data(0)
        DOFBLUR.Value = tryParse(tempstr)

        objoption = fichierFX.item("Saturation")
        tempstr = objoption.data(0)
        Saturation.Value = tryParse(tempstr)

        objoption = fichierFX.item("AddContrast")
        tempstr = objoption.data(0)
        Contrast.Value = tryParse(tempstr)

        objoption = fichierFX.item("AdaptationValue")
        tempstr = objoption.data(0)
        Exposure.Value = tryParse(tempstr)


        objoption = fichierTXT.item("ENOISE")
        If Boolean.Parse(objoption.data(0)) Then
            FILMON.Checked = True
        Else
            FILMOFF.Checked = True
        End If

        objoption = fichierTXT.item("ESHARPENING")
        If Boolean.Parse(objoption.data(0)) Then
            SHARPON.Checked = True
        Else
            SHARPOFF.Checked = True
        End If

        objoption = fichierFX.item("BLACKBARS")
        If Boolean.Parse(objoption.data(0)) Then
            BLACKON.Checked = True
        Else
            BLACKOFF.Checked = True
        End If

        objoption = fichierFX.item("NormalMB")
        ' MBNORMAL is chosen only for NormalMB true with AlternativeMB false. Every other pair,
        ' including both true or both false, shows MBGRAINY. Because And does not short-circuit,
        ' AlternativeMB is parsed even when NormalMB is false.
        If Boolean.Parse(objoption.data(0)) And Not Boolean.Parse(fichierFX.item("AlternativeMB").data(0)) Then
            MBNORMAL.Checked = True
        Else
            MBGRAINY.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' The order matters: culture first, then the four Options objects, then reading the files, and
    ''' update_form last. That way parsing sees en-US numbers and the handlers fired by update_form
    ''' find the fields assigned.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Sets the application's current culture. VB string conversions and Decimal.Parse use it,
        ' so "0.5" parses as one half and Value & "" writes a period decimal separator.
        My.Application.ChangeCulture("en-US")
        fichierINI = New Options
        fichierFX = New Options
        fichierBloomFX = New Options
        fichierTXT = New Options
        fichierINI.lireFichierINI("iceconfig.ini")
        fichierFX.lireFichierFx("iceshader.fx", 153)
        fichierTXT.lireFichierFx("option.txt", 26)
        fichierBloomFX.lireFichierFx("icebloom.fx", 15)

        update_form()

    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        If Not IsNothing(fichierFX) Then
            ' Only a user click reaches this, never the programmatic Checked in update_form. The
            ' value is written as "True", which Boolean.Parse accepts.
            fichierFX.item("DEPTH_OF_FIELD").data(0) = "True"
        End If
    End Sub


    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        If Not IsNothing(fichierFX) Then
            fichierFX.item("DEPTH_OF_FIELD").data(0) = "false"
        End If
    End Sub

    Private Sub DDOF_ON_CheckedChanged(sender As Object, e As EventArgs) Handles DDOF_ON.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("AUTOFOCUS").data(0) = "true"
        End If
    End Sub


    Private Sub DDOF_OFF_CheckedChanged(sender As Object, e As EventArgs) Handles DDOF_OFF.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("AUTOFOCUS").data(0) = "false"
        End If
    End Sub


    Private Sub HQDOF_CheckedChanged(sender As Object, e As EventArgs) Handles HQDOF.CheckedChanged
        If Not IsNothing(fichierFX) Then
            ' Both quality keys are written together so that exactly one of them is true,
            ' whichever button is chosen.
            fichierFX.item("DOF_NORMAL_QUALITY").data(0) = "false"
            fichierFX.item("DOF_HIGH_QUALITY").data(0) = "true"
        End If
    End Sub

    Private Sub LQDOF_CheckedChanged(sender As Object, e As EventArgs) Handles LQDOF.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("DOF_NORMAL_QUALITY").data(0) = "true"
            fichierFX.item("DOF_HIGH_QUALITY").data(0) = "false"
        End If
    End Sub

    Private Sub TONEMAP_ON_CheckedChanged(sender As Object, e As EventArgs) Handles TONEMAP_ON.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("FILMICCURVE").data(0) = "true"
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("FILMICCURVE").data(0) = "false"
        End If
    End Sub


    Private Sub CYCLIC_ON_CheckedChanged(sender As Object, e As EventArgs) Handles CYCLIC_ON.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("GLOBAL").data(0)
            ' The value is written and the warning shown only when the stored setting is currently
            ' false. When update_form checks CYCLIC_ON for a file that already has true, no
            ' message appears; the message shows only when the setting actually changes.
            If Not Boolean.Parse(dico("CyclicConfigReading")) Then
                dico("CyclicConfigReading") = "true"
                MessageBox.Show("Remember : Your game might freeze every 3 seconds, that's how it reloads the config. To remove that, disable the in-game editing")
            End If
        End If
    End Sub

    Private Sub CYCLIC_OFF_CheckedChanged(sender As Object, e As EventArgs) Handles CYCLIC_OFF.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("GLOBAL").data(0)
            dico("CyclicConfigReading") = "false"
        End If
    End Sub

    Private Sub SSAO_ON_CheckedChanged(sender As Object, e As EventArgs) Handles SSAO_ON.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("EFFECT").data(0)
            dico("EnableAmbientOcclusion") = "true"
        End If
    End Sub


    Private Sub SSAO_OFF_CheckedChanged(sender As Object, e As EventArgs) Handles SSAO_OFF.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("EFFECT").data(0)
            dico("EnableAmbientOcclusion") = "false"
        End If
    End Sub

    Private Sub SSAOLOW_CheckedChanged(sender As Object, e As EventArgs) Handles SSAOLOW.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            ' Each SSAO button writes all four keys as a set. These sets are the exact
            ' combinations update_form matches to recheck the same button, for example low is 2,
            ' 0.3, 0.3, 2.
            dico = fichierINI.item("SSAO_SSIL").data(0)
            dico("SamplingQuality") = "2"
            dico("SizeScale") = "0.3"
            dico("SourceTexturesScale") = "0.3"
            dico("FilterQuality") = "2"
        End If
    End Sub


    Private Sub SSAOMID_CheckedChanged(sender As Object, e As EventArgs) Handles SSAOMID.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SSAO_SSIL").data(0)
            dico("SamplingQuality") = "1"
            dico("SizeScale") = "0.4"
            dico("SourceTexturesScale") = "0.4"
            dico("FilterQuality") = "1"
        End If
    End Sub


    Private Sub SSAOHI_CheckedChanged(sender As Object, e As EventArgs) Handles SSAOHI.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SSAO_SSIL").data(0)
            dico("SamplingQuality") = "0"
            dico("SizeScale") = "0.5"
            dico("SourceTexturesScale") = "0.5"
            dico("FilterQuality") = "0"
        End If
    End Sub


    Private Sub SSAOULTRA_CheckedChanged(sender As Object, e As EventArgs) Handles SSAOULTRA.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SSAO_SSIL").data(0)
            ' The ultra preset shares FilterQuality "0" with the high preset. update_form tells
            ' them apart by the other three values: -1, 1 and 1 here against 0, 0.5 and 0.5.
            dico("SamplingQuality") = "-1"
            dico("SizeScale") = "1"
            dico("SourceTexturesScale") = "1"
            dico("FilterQuality") = "0"
        End If
    End Sub

    Private Sub SHADOWLOW_CheckedChanged(sender As Object, e As EventArgs) Handles SHADOWLOW.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SHADOW").data(0)
            dico("FilterQuality") = "2"
        End If
    End Sub

    Private Sub SHADOWMID_CheckedChanged(sender As Object, e As EventArgs) Handles SHADOWMID.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SHADOW").data(0)
            dico("FilterQuality") = "1"
        End If
    End Sub


    Private Sub SHADOWHI_CheckedChanged(sender As Object, e As EventArgs) Handles SHADOWHI.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("SHADOW").data(0)
            dico("FilterQuality") = "0"
        End If
    End Sub

    Private Sub FXAA_CheckedChanged(sender As Object, e As EventArgs) Handles FXAA.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("PROXY").data(0)
            ' Stored as "FXAA.dll". update_form uppercases before comparing, so this casing reads
            ' back as FXAA.
            dico("ProxyLibrary") = "FXAA.dll"
        End If
    End Sub

    Private Sub SMAA_CheckedChanged(sender As Object, e As EventArgs) Handles SMAA.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("PROXY").data(0)
            dico("ProxyLibrary") = "SMAA.dll"
        End If
    End Sub

    Private Sub NOAA_CheckedChanged(sender As Object, e As EventArgs) Handles NOAA.CheckedChanged
        Dim dico As Dictionary(Of String, String)

        If Not IsNothing(fichierINI) Then
            dico = fichierINI.item("PROXY").data(0)
            ' An empty library name is what update_form maps back to the no-anti-aliasing button.
            dico("ProxyLibrary") = ""
        End If
    End Sub

    Private Sub press(sender As Object, e As KeyPressEventArgs) Handles NumericUpDown1.KeyPress

    End Sub


    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        If Not IsNothing(fichierFX) Then
            ' Value & "" formats the Decimal with the en-US culture set in Load, so 1.5 is stored
            ' as "1.5". This keeps the text parseable by tryParse on the next load.
            fichierFX.item("BloomAmountMix").data(0) = NumericUpDown1.Value & ""
        End If
    End Sub

    Private Sub DOFBLUR_ValueChanged(sender As Object, e As EventArgs) Handles DOFBLUR.ValueChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("BlurIntensity").data(0) = DOFBLUR.Value & ""
        End If
    End Sub


    Private Sub Saturation_ValueChanged(sender As Object, e As EventArgs) Handles Saturation.ValueChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("Saturation").data(0) = Saturation.Value & ""
        End If
    End Sub

    Private Sub Contrast_ValueChanged(sender As Object, e As EventArgs) Handles Contrast.ValueChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("AddContrast").data(0) = Contrast.Value & ""
        End If
    End Sub


    Private Sub Exposure_ValueChanged(sender As Object, e As EventArgs) Handles Exposure.ValueChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("AdaptationValue").data(0) = Exposure.Value & ""
        End If
    End Sub

    Private Sub LF_ON_CheckedChanged(sender As Object, e As EventArgs) Handles LF_ON.CheckedChanged
        If Not IsNothing(fichierBloomFX) Then
            ' Lens flare lives in the bloom file, so the check is on fichierBloomFX rather than
            ' fichierFX.
            fichierBloomFX.item("LENSFLARE").data(0) = "true"
        End If
    End Sub

    Private Sub LF_OFF_CheckedChanged(sender As Object, e As EventArgs) Handles LF_OFF.CheckedChanged
        If Not IsNothing(fichierBloomFX) Then
            fichierBloomFX.item("LENSFLARE").data(0) = "false"
        End If
    End Sub

    Private Sub FILMON_CheckedChanged(sender As Object, e As EventArgs) Handles FILMON.CheckedChanged
        If Not IsNothing(fichierTXT) Then
            fichierTXT.item("ENOISE").data(0) = "true"
        End If
    End Sub

    Private Sub FILMOFF_CheckedChanged(sender As Object, e As EventArgs) Handles FILMOFF.CheckedChanged
        If Not IsNothing(fichierTXT) Then
            fichierTXT.item("ENOISE").data(0) = "false"
        End If
    End Sub

    Private Sub SHARPON_CheckedChanged(sender As Object, e As EventArgs) Handles SHARPON.CheckedChanged
        If Not IsNothing(fichierTXT) Then
            fichierTXT.item("ESHARPENING").data(0) = "true"
        End If
    End Sub


    Private Sub SHARPOFF_CheckedChanged(sender As Object, e As EventArgs) Handles SHARPOFF.CheckedChanged
        If Not IsNothing(fichierTXT) Then
            fichierTXT.item("ESHARPENING").data(0) = "false"
        End If
    End Sub

    Private Sub BLACKON_CheckedChanged(sender As Object, e As EventArgs) Handles BLACKON.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("BLACKBARS").data(0) = "true"
        End If
    End Sub


    Private Sub BLACKOFF_CheckedChanged(sender As Object, e As EventArgs) Handles BLACKOFF.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("BLACKBARS").data(0) = "false"
        End If
    End Sub

    Private Sub MBNORMAL_CheckedChanged(sender As Object, e As EventArgs) Handles MBNORMAL.CheckedChanged
        If Not IsNothing(fichierFX) Then
            ' Both motion blur keys are written together so that exactly one is true. update_form
            ' selects MBNORMAL only for that exact pair.
            fichierFX.item("NormalMB").data(0) = "true"
            fichierFX.item("AlternativeMB").data(0) = "false"
        End If
    End Sub

    Private Sub MBGRAINY_CheckedChanged(sender As Object, e As EventArgs) Handles MBGRAINY.CheckedChanged
        If Not IsNothing(fichierFX) Then
            fichierFX.item("AlternativeMB").data(0) = "true"
            fichierFX.item("NormalMB").data(0) = "false"
        End If
    End Sub

    ''' <summary>
    ''' Writes each Options back to the file name it was read from at startup. After a Button2 reset
    ''' this is also where the defaults get saved, since the default files are only ever read. The
    ''' fields are not null-checked here, because Load has assigned them before any click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        fichierINI.ecrireFichierINI("iceconfig.ini")
        fichierFX.ecrireFichierFx("iceshader.fx", -1)
        fichierTXT.ecrireFichierFx("option.txt", -1)
        fichierBloomFX.ecrireFichierFx("icebloom.fx", -1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' The same four Options instances are cleared and refilled rather than replaced, so the
        ' handlers keep writing into the objects that Button1 saves.
        fichierINI.clear()
        fichierFX.clear()
        fichierTXT.clear()
        fichierBloomFX.clear()

        fichierINI.lireFichierINI("default/iceconfigdef.ini")
        ' Reads the default copies with the same numeric arguments as at startup, so each default
        ' file is read the same way as its live counterpart.
        fichierFX.lireFichierFx("default/iceshaderdef.fx", 153)
        fichierTXT.lireFichierFx("default/optiondef.txt", 26)
        fichierBloomFX.lireFichierFx("default/icebloomdef.fx", 15)

        ' Refreshes every control from the defaults. The resulting Checked and Value events write
        ' the same values back into the Options objects.
        update_form()

    End Sub

    ''' <summary>
    ''' Tries Decimal.Parse in the current culture, which is en-US after Load. If that throws, it
    ''' retries once with periods replaced by commas. An exception from the second attempt is not
    ''' caught and reaches update_form. ByRef is not used to change the caller's string, because
    ''' only a copy made by Replace is altered.
    ''' </summary>
    Function tryParse(ByRef chaine As String) As Decimal
        Try
            tryParse = Decimal.Parse(chaine)

        Catch
            ' With en-US active the comma is read as a group separator, so this retry succeeds
            ' only for text whose comma-separated form en-US accepts.
            tryParse = Decimal.Parse(chaine.Replace(".", ","))
        End Try
    End Function
End Class
