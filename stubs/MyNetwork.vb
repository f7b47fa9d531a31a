' Stand-in for one member under Mono, compiled into the program only where the OS is not Windows:
' Mono's My.Computer.Network.DownloadFile with showUI True builds a progress dialog that throws
' NullReferenceException in its own constructor; this DownloadFile hands on with showUI False.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property Network() As MyNetwork
            Get
                Return New MyNetwork
            End Get
        End Property

    End Class

    Friend Class MyNetwork
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean, ByVal onUserCancel As FileIO.UICancelOption)
            MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite, onUserCancel)
        End Sub

    End Class

End Namespace
