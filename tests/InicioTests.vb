Public Class InicioTests

    'Started without an operation, the program stays on its startup form.
    <Fact>
    Public Sub StartsWithoutAnOperation()
        Using programa As Process = Process.Start("mono", """" & GetType(prendario_movimientos.inicio).Assembly.Location & """")
            Dim terminado As Boolean = programa.WaitForExit(5000)
            If Not terminado Then programa.Kill()
            Assert.False(terminado)
        End Using
    End Sub
End Class
