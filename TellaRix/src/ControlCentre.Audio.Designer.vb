Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    Public WithEvents Codec2 As AxVCProX.AxvcproWaveCodecDeviceX
    Public WithEvents IpClient As AxVCProX.AxvcproIpClientX
    Public WithEvents Codec1 As AxVCProX.AxvcproWaveCodecDeviceX
    Public WithEvents WaveIn As AxVCProX.AxvcproWaveInDeviceX
    Public WithEvents WaveOut As AxVCProX.AxvcproWaveOutDeviceX

End Class
