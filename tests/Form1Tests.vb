Public Class Form1Tests
    Inherits FormTests

    'Form1, opened as inicio opens it, shows the branch and uploads the cash box as <guid>.db.
    <Fact>
    Public Sub UploadsTheCashBox()
        Environment.CurrentDirectory = GetSetting("Prendario", "keys", "home")
        Dim antes = IO.Directory.GetFiles("/var/www/db_mov")
        Dim form1 As New prendario_movimientos.Form1
        form1.Show()
        Assert.Equal({GetSetting("Prendario", "keys", "sucursal").ToUpper}, boxes.Shown)

        Dim subido As String = Assert.Single(IO.Directory.GetFiles("/var/www/db_mov").Except(antes))
        Assert.True(Guid.TryParse(IO.Path.GetFileNameWithoutExtension(subido), Nothing))
        Assert.Equal(".db", IO.Path.GetExtension(subido))
        Assert.Equal(IO.File.ReadAllBytes("c:\db\caja.s3db"), IO.File.ReadAllBytes(subido))
    End Sub
End Class
