''' <summary>
''' Holds fixed values for finding frames in received data written as hex text, where each byte
''' takes two hex digits plus a space, so the lengths here count characters.
''' </summary>
Public Class MyFrameFormat
    ''' <summary>
    ''' FrameHeaderLength must equal this string's character count: three bytes of three characters
    ''' each give 9.
    ''' </summary>
    Public Const FrameHeader As String = "55 aa 10 "
    Public Const FrameHeaderLength As Integer = 9
    ''' <summary>
    ''' Two bytes at three characters each give FrameEndLength of 6, so change both together.
    ''' </summary>
    Public Const FrameEnd As String = "00 00 "
    Public Const FrameEndLength As Integer = 6

    Public Const FrameIdCardNumberA As Integer = 9
    Public Const FrameIdCardNumberB As Integer = 24
    Public Const FramePositionerIdStart As Integer = 12
    Public Const FramePositionerIdStop As Integer = 5
    Public Const FrameLength As Integer = 33
    Public Const FrameIdStart As Integer = 27
    Public Const FrameIdLength As Integer = 18
    Public Const FrameIdAlarm As Integer = 6
End Class
