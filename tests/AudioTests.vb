Imports CoreAudioApi

''' <summary>The PC volume on GUI_Audio, against the Core Audio stand-in.</summary>
<TestFixture>
Public Class AudioTests
    ''' <summary>The master volume as any other program would read and set it.</summary>
    Private Shared Function Endpoint() As AudioEndpointVolume
        Return New MMDeviceEnumerator().GetDefaultAudioEndpoint(EDataFlow.eRender, ERole.eMultimedia).AudioEndpointVolume
    End Function

    <Test>
    Public Sub SliderAndButtonsSetTheVolumeAndTheSliderFollowsIt()
        ShowHome()
        Home.SwitchPannel(Audio)
        Slide(Audio.TrackBarSuono, 37)
        Assert.AreEqual(0.37F, Endpoint().MasterVolumeLevelScalar, 0.001F)
        Click(Audio.BtnSmax)
        Assert.AreEqual(1.0F, Endpoint().MasterVolumeLevelScalar)
        Click(Audio.BtnSlow)
        Assert.AreEqual(0.0F, Endpoint().MasterVolumeLevelScalar)
        Audio.Timer_GUI_Audio.Start()
        Endpoint().MasterVolumeLevelScalar = 0.42F
        WaitFor(Function() Audio.TrackBarSuono.Value = 42, "the slider to follow the volume")
        Assert.IsTrue(Audio.BtnSlow.Enabled And Audio.BtnSmax.Enabled)
        Audio.Timer_GUI_Audio.Stop()
    End Sub
End Class
