Imports Tamir.SharpSsh
''' <summary>
''' Uploads the local cash-box SQLite file to a web host over SFTP when the form loads, then opens
''' that host's page in the browser control. The page locates the upload through the GUID, branch
''' and user values passed in the query string.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim suc As String
        Dim user As String
        suc = GetSetting("Prendario", "keys", "sucursal", "").ToUpper
        user = GetSetting("Prendario", "keys", "User", "").ToUpper
        MsgBox(suc)
        Dim miGuid As Guid
        Dim strGuid As String
        ' A new GUID per load names the remote copy, so earlier uploads on the server are not
        ' overwritten.
        miGuid = Guid.NewGuid()
        strGuid = miGuid.ToString()
        Dim web As String = GetSetting("Prendario", "keys", "web", "192.168.1.77")
        Dim s As New Tamir.SharpSsh.Sftp(web, "sftpuser", "CHANGE_ME")
        s.Connect()
        Try
            s.Put("c:\db\caja.s3db", "/var/www/db_mov/" & strGuid & ".db")
        Finally
            ' Closing in Finally releases the SFTP session even when Put throws; the navigation
            ' below then never runs.
            s.Close()
        End Try
        wb.Navigate("http://" & web & "/db_mov/?db=" & strGuid & "&suc=" & suc & "&user=" & user)
    End Sub
End Class
