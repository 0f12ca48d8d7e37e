''' <summary>
''' Print settings of the grid reports. NorvinixButton takes the image of its ShowForm buttons
''' from cmdCaptionFont of the default instance.
''' </summary>
Public Class PrtSetting
End Class
