''' <summary>
''' Stand-in for Windows' remote desktop ActiveX control AxMSTSCLib.AxMsRdpClient7, which needs COM
''' and is not to be had here. It reaches no remote computer and draws no remote screen: it keeps
''' the values that are set before Connect and the session state that Connect and Disconnect change.
''' </summary>
Public Class AxMsRdpClient7
    Inherits System.Windows.Forms.Control

    Private state As Short = 0

    Public Property Server As String = ""
    Public Property Domain As String
    Public Property UserName As String

    ''' <summary>
    ''' 1 while the session is connected, 0 when it is not.
    ''' </summary>
    Public ReadOnly Property Connected As Short
        Get
            Return state
        End Get
    End Property

    Public Sub Connect()
        state = 1
    End Sub

    Public Sub Disconnect()
        state = 0
    End Sub
End Class
