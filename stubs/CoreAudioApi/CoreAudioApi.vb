' Stand-in for the Windows Core Audio API wrapper: there is no audio endpoint here. It keeps only
' what GUI_Audio calls, the default render endpoint's master volume, as one level for the whole
' process, so every endpoint object reads what any other one set.
Namespace CoreAudioApi
    Public Enum EDataFlow
        eRender
    End Enum

    Public Enum ERole
        eMultimedia
    End Enum

    Public Class MMDeviceEnumerator
        Public Function GetDefaultAudioEndpoint(dataFlow As EDataFlow, role As ERole) As MMDevice
            Return New MMDevice()
        End Function
    End Class

    Public Class MMDevice
        Public ReadOnly Property AudioEndpointVolume As New AudioEndpointVolume()
    End Class

    Public Class AudioEndpointVolume
        Private Shared MasterLevel As Single = 1.0F

        ''' <summary>Master volume from 0.0 to 1.0.</summary>
        Public Property MasterVolumeLevelScalar As Single
            Get
                Return MasterLevel
            End Get
            Set(value As Single)
                MasterLevel = value
            End Set
        End Property
    End Class
End Namespace
