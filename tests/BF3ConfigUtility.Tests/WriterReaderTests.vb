''' <summary>
''' Writer and Reader on the sample profile and user.cfg: what one writes the other gives back.
''' </summary>
Public Class WriterReaderTests

    ''' <summary>
    ''' Writer works directly on the laid-out profile file. Each method takes a key and the
    ''' control's value as text and converts it. A slider value is divided by 1,000,000 to six
    ''' decimals, and a combo name becomes its index, so Ultra gives 3.
    ''' </summary>
    <Fact>
    Public Sub WriterSetsTextCheckBoxSliderAndComboValues()
        LayOut()
        Dim writer As New Writer
        writer.WriterInfo("GstRender.ResolutionWidth", "1920")
        writer.WriterCBInfo("GstRender.FullscreenEnabled", "0")
        writer.WriterTBarInfo("GstAudio.MusicVolume", "750000")
        writer.WriterCMBInfo("GstRender.TextureQuality", "Ultra")
        Assert.Equal("1920", ValueIn(ProfileFile, "GstRender.ResolutionWidth"))
        Assert.Equal("0", ValueIn(ProfileFile, "GstRender.FullscreenEnabled"))
        Assert.Equal("0.750000", ValueIn(ProfileFile, "GstAudio.MusicVolume"))
        Assert.Equal("3", ValueIn(ProfileFile, "GstRender.TextureQuality"))
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' German culture formats decimals with a comma. Writing under it checks that the sliders
        ' still write 0.250000 and 2.500000 with a point. The Finally block puts the thread's
        ' culture back for the tests that follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            writer.WriterTBarInfo("GstAudio.MusicVolume", "250000")
            writer.WriterTBar2Info("GstInput.JoystickSensitivity", "2500000")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal("0.250000", ValueIn(ProfileFile, "GstAudio.MusicVolume"))
        Assert.Equal("2.500000", ValueIn(ProfileFile, "GstInput.JoystickSensitivity"))
    End Sub

    ''' <summary>
    ''' Each pair writes a value and reads it back from the file, so the reader must undo the
    ''' writer's conversion. For example, 2.500000 in the file comes back as 2500000. rKeyOut holds
    ''' only the latest read, and rcbOut holds a check box's value as an integer.
    ''' </summary>
    <Fact>
    Public Sub ReadersGiveBackWhatTheWritersWrote()
        LayOut()
        Dim writer As New Writer
        Dim reader As New Reader
        writer.WriterInfo("GstRender.ResolutionHeight", "1200")
        reader.ReaderInfo("GstRender.ResolutionHeight")
        Assert.Equal("1200", reader.rKeyOut)
        writer.WriterCBInfo("GstRender.VSyncEnabled", "1")
        reader.ReadCBInfo("GstRender.VSyncEnabled")
        Assert.Equal(1, reader.rcbOut)
        writer.WriterTBarInfo("GstRender.Brightness", "250000")
        reader.ReadTBarInfo("GstRender.Brightness")
        Assert.Equal("250000", reader.rKeyOut)
        writer.WriterTBar2Info("GstInput.JoystickSensitivity", "2500000")
        reader.ReadTBar2Info("GstInput.JoystickSensitivity")
        Assert.Equal("2500000", reader.rKeyOut)
        writer.WriterKBInfo("GstKeyBinding.Jet.Fire.0", "F5", "", "", "")
        reader.ReadKBInfo("GstKeyBinding.Jet.Fire.0")
        Assert.Equal("F5", reader.rKeyOut)
        writer.WriterSSInfo("GstAudio.SoundSystem", "Head Phones")
        reader.ReaderSSInfo("GstAudio.SoundSystem")
        Assert.Equal("Head Phones", reader.rKeyOut)
        writer.WriterCMBInfo("GstRender.MeshQuality", "high")
        reader.ReadCMBInfo("GstRender.MeshQuality")
        Assert.Equal("high", reader.rKeyOut)
        writer.WriterAADInfo("GstRender.AntiAliasingDeferred", "16x MSAA")
        reader.ReadAADInfo("GstRender.AntiAliasingDeferred")
        Assert.Equal("16x MSAA", reader.rKeyOut)
        writer.WriterAAPInfo("GstRender.AntiAliasingPost", "High")
        reader.ReaderAAPInfo("GstRender.AntiAliasingPost")
        Assert.Equal("High", reader.rKeyOut)
        writer.WriterAFInfo("GstRender.AnisotropicFilter", "16x")
        reader.ReaderAFInfo("GstRender.AnisotropicFilter")
        Assert.Equal("16x", reader.rKeyOut)
        writer.WriterAOInfo("GstRender.AmbientOcclusion", "HBAO")
        reader.ReaderOCInfo("GstRender.AmbientOcclusion")
        Assert.Equal("HBAO", reader.rKeyOut)
        writer.WriterOGQInfo("GstRender.OverallGraphicsQuality", "Auto")
        reader.ReaderOGQInfo("GstRender.OverallGraphicsQuality")
        Assert.Equal("Auto", reader.rKeyOut)
    End Sub

    <Fact>
    Public Sub AMissingBindingIsNotThere()
        LayOut()
        Dim reader As New Reader
        reader.ReadKBInfo("GstKeyBinding.OnFoot.Forward.0")
        Assert.True(reader.isThere)
        reader.ReadKBInfo("GstKeyBinding.OnFoot.Nothing.0")
        Assert.False(reader.isThere)
        Assert.Equal("", reader.rKeyOut)
    End Sub

    <Fact>
    Public Sub MouseBindingsReadButtonsAndTheWheelAxis()
        LayOut()
        Dim writer As New Writer
        Dim reader As New Reader
        writer.WriterMBInfo("GstKeyBinding.Heli.Fire.1", "MOUSE3", "", "", "")
        reader.ReadMBInfo("GstKeyBinding.Heli.Fire.1")
        Assert.Equal("MOUSE3", reader.rKeyOut)
        ' An axis line is appended for the wheel binding. Reading must then find the binding and
        ' give the text AXIS 2 Y for the value 13.
        File.AppendAllText(ProfileFile, "GstKeyBinding.OnFoot.Wheel.1.axis 13" & vbLf)
        reader.ReadMBInfo("GstKeyBinding.OnFoot.Wheel.1")
        Assert.True(reader.isThere)
        Assert.Equal("AXIS 2 Y", reader.rKeyOut)
    End Sub

    ''' <summary>
    ''' WriterAInfo writes to user.cfg in the game folder. Once that file is deleted, ReadUserCBInfo
    ''' still returns 0 instead of failing.
    ''' </summary>
    <Fact>
    Public Sub UserCfgOptionsRoundTripAndReadUncheckedWithoutTheFile()
        LayOut()
        Dim writer As New Writer
        Dim reader As New Reader
        writer.WriterAInfo("RenderDevice.TripleBufferingEnable", "1")
        reader.ReadUserCBInfo("RenderDevice.TripleBufferingEnable")
        Assert.Equal(1, reader.rcbOut)
        File.Delete(UserCfgFile)
        reader.ReadUserCBInfo("PerfOverlay.DrawFps")
        Assert.Equal(0, reader.rcbOut)
    End Sub

End Class
