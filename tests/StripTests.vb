''' <summary>The LED strip on GUI_Audio, against the board stand-in in mode 1.</summary>
<TestFixture>
Public Class StripTests
    Inherits BoardTests

    <SetUp>
    Public Sub OpenStrip()
        ConnectBoard("mode=1")
        OpenTab(Home.BtnAudio)
    End Sub

    <Test>
    Public Sub ButtonsAndSliderShowTheBoardsState()
        Click(Audio.BtnLuceMod)
        ' Each check waits for the board's next line, sent every 100 ms, to reach the form.
        WaitFor(Function() Not Audio.BtnLuceMod.Enabled, "white light reported")
        Assert.AreEqual(Color.White, Audio.ColorBarID.BackColor)
        Assert.IsTrue(Audio.Audio_Luminosità.Enabled)
        ' 100 is not an edge, so both the low and the max buttons must end enabled.
        Slide(Audio.Audio_Luminosità, 100)
        WaitFor(Function() Audio.BtnLOWL.Enabled And Audio.BtnMaxL.Enabled, "brightness 100 reported")
        Click(Audio.BtnOFF)
        WaitFor(Function() Not Audio.BtnOFF.Enabled, "off reported")
        Assert.AreEqual(Color.Black, Audio.ColorBarID.BackColor)
        Assert.IsFalse(Audio.Audio_Luminosità.Enabled Or Audio.BtnLOWL.Enabled Or Audio.BtnMaxL.Enabled)
    End Sub

    <Test>
    Public Sub BrightnessEdgesEnableTheOtherButton()
        Click(Audio.BtnLuceMod)
        WaitFor(Function() Audio.BtnLOWL.Enabled, "white light reported")
        Click(Audio.BtnLOWL)
        Assert.AreEqual(5, Audio.Audio_Luminosità.Value)
        WaitFor(Function() Not Audio.BtnLOWL.Enabled And Audio.BtnMaxL.Enabled, "brightness 5 reported")
        Slide(Audio.Audio_Luminosità, 6)
        WaitFor(Function() Audio.BtnLOWL.Enabled And Audio.BtnMaxL.Enabled, "brightness 6 reported")
        Slide(Audio.Audio_Luminosità, 254)
        ' 254 is not 255, so after three board lines both buttons must still be enabled.
        Pump(300)
        Assert.IsTrue(Audio.BtnLOWL.Enabled And Audio.BtnMaxL.Enabled)
        Click(Audio.BtnMaxL)
        Assert.AreEqual(255, Audio.Audio_Luminosità.Value)
        WaitFor(Function() Audio.BtnLOWL.Enabled And Not Audio.BtnMaxL.Enabled, "brightness 255 reported")
    End Sub

    <Test>
    Public Sub EachColourFramesItsSwatchAndColoursTheBar()
        Dim swatches = {Audio.BtnRosso, Audio.BtnVerde, Audio.BtnBlu, Audio.BtnAzzurro, Audio.BtnArcancio, Audio.BtnViola, Audio.BtnGiallo}
        ' Colours pair with swatches by index: the i-th swatch must paint the bar with colours(i).
        Dim colours = {Color.Red, Color.Lime, Color.Blue, Color.Aqua, Color.Orange, Color.Fuchsia, Color.Gold}
        For i = 0 To swatches.Length - 1
            Dim swatch = swatches(i)
            Click(swatch)
            WaitFor(Function() swatch.BorderStyle = BorderStyle.Fixed3D, swatch.Name & " framed")
            Assert.AreEqual(colours(i), Audio.ColorBarID.BackColor)
            Assert.AreEqual(1, swatches.Count(Function(s) s.BorderStyle = BorderStyle.Fixed3D))
        Next
        Click(Audio.BtnRGB)
        WaitFor(Function() Not Audio.BtnRGB.Enabled, "RGB reported")
        ' Music mode must re-enable RGB, turn the bar gold and unframe all swatches.
        Click(Audio.BtnAudio_MOD)
        WaitFor(Function() Not Audio.BtnAudio_MOD.Enabled, "music reported")
        Assert.IsTrue(Audio.BtnRGB.Enabled)
        Assert.AreEqual(Color.Gold, Audio.ColorBarID.BackColor)
        Assert.IsTrue(swatches.All(Function(s) s.BorderStyle = BorderStyle.None))
    End Sub

    <Test>
    Public Sub OpenedAgainTheSwatchesShowAboveTheBackground()
        ' Opening another tab first and then Audio again shows the panel a second time.
        OpenTab(Home.BtnFan)
        OpenTab(Home.BtnAudio)
        Pump(300)
        Dim centre = Audio.BtnRosso.PointToScreen(New Point(Audio.BtnRosso.Width \ 2, Audio.BtnRosso.Height \ 2))
        ' One pixel is copied from the screen at the swatch's centre, so this needs a real
        ' display. It must be the swatch's red, not what lies behind it.
        Using shot As New Bitmap(1, 1), g = Graphics.FromImage(shot)
            g.CopyFromScreen(centre, Point.Empty, shot.Size)
            Assert.AreEqual(Color.Red.ToArgb(), shot.GetPixel(0, 0).ToArgb())
        End Using
    End Sub
End Class
