''' <summary>
''' Acts as a startup router driven by the first command-line argument, uppercased. INICIO, CIERRE,
''' DOTABOVEDA and GASTO open corte with its tipo set to that word. MOVS opens movs, and MOVIMIENTOS
''' opens Form1. Any other argument, or none at all, matches no branch, so this form stays open.
''' </summary>
Public Class inicio

    Private Sub inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no argument, operacion becomes an empty string.
        Dim operacion As String = If(Environment.GetCommandLineArgs.Length > 1, Environment.GetCommandLineArgs(1), "").ToUpper


        If operacion = "INICIO" Then
            Dim corte As New corte
            corte.tipo = operacion
            corte.Show()
            Me.Close()
            Me.Dispose()
        ElseIf operacion = "CIERRE" Then
            Dim corte As New corte
            corte.tipo = operacion
            corte.Show()
            Me.Close()
            Me.Dispose()
        ElseIf operacion = "DOTABOVEDA" Then
            Dim corte As New corte
            corte.tipo = operacion
            corte.Show()
            Me.Close()
            Me.Dispose()
        ElseIf operacion = "GASTO" Then
            Dim corte As New corte
            corte.tipo = operacion
            corte.Show()
            Me.Close()
            Me.Dispose()
        ElseIf operacion = "MOVS" Then
            Dim movs As New movs
            movs.Show()
            Me.Close()
            Me.Dispose()
        ElseIf operacion = "MOVIMIENTOS" Then
            Dim Form1 As New Form1
            Form1.Show()
            Me.Close()
            Me.Dispose()
        End If


    End Sub
    ''' <summary>
    ''' Opens corte in INICIO mode and closes this form. It is not called from the code shown here.
    ''' </summary>
    Private Sub preload()

        Dim corte As New corte
        corte.tipo = "INICIO"
        corte.Show()
        Me.Close()
        Me.Dispose()

    End Sub
End Class
