'Stand-in for SharpSSH (Tamir.SharpSsh), which is not served: hands the SFTP upload on to
'SSH.NET's SftpClient.
Namespace Tamir.SharpSsh

    Public Class Sftp
        Private ReadOnly client As Renci.SshNet.SftpClient

        Public Sub New(ByVal host As String, ByVal user As String, ByVal password As String)
            client = New Renci.SshNet.SftpClient(host, user, password)
        End Sub

        Public Sub Connect()
            client.Connect()
        End Sub

        Public Sub Put(ByVal fromFilePath As String, ByVal toFilePath As String)
            Using source As IO.Stream = IO.File.OpenRead(fromFilePath)
                client.UploadFile(source, toFilePath)
            End Using
        End Sub

        Public Sub Close()
            client.Disconnect()
        End Sub
    End Class
End Namespace
