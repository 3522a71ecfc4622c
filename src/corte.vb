''' <summary>
''' A cash-count form whose job is chosen by the public tipo field, which must be set before the
''' form loads: INICIO, CIERRE, DOTABOVEDA or GASTO. Each TextBox in Panel1 except txt_nota holds a
''' count that is multiplied by that box's Tag. actualiza sums these products into txt_total and
''' keeps the numeric total in its Tag. The button sends control to one handler per tipo. Each
''' handler reads that Tag, checks it, calls INICIA_CAJA (and quitaBoveda for INICIO), and may print
''' tickets through IMPRIME_TIK before closing the form.
''' </summary>
Public Class corte
    Public tipo As String

    Private Sub corte_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Handlers are attached here so that every count edit recalculates the total; txt_nota is
        ' skipped because it holds free text, not a count.
        For Each container As Control In Panel1.Controls
            If TypeOf container Is TextBox AndAlso container.Name <> "txt_nota" Then
                AddHandler CType(container, TextBox).TextChanged, AddressOf actualiza
            End If
        Next

        If tipo = "CIERRE" Then
            txtTitulo.Text = "CORTE DE CAJA : " & Environment.UserName.ToUpper
            MyBase.Text = txtTitulo.Text
        End If
        If tipo = "INICIO" Then
            txtTitulo.Text = "INICIO DE CAJA : " & Environment.UserName.ToUpper
            MyBase.Text = txtTitulo.Text
            TXT_ANOTA.Text = "DISPONIBLE EN BOVEDA:"
            ' The amount shown comes from CALCULABOVEDA and is display-only, since disabling
            ' txt_nota stops the user from typing a concept.
            txt_nota.Text = CALCULABOVEDA.ToString("C2")
            txt_nota.Enabled = False
        End If
        If tipo = "DOTABOVEDA" Then
            txtTitulo.Text = "DOTACION DE CAJA: " & Environment.UserName.ToUpper
            MyBase.Text = txtTitulo.Text
            TXT_ANOTA.Text = "CONCEPTO:"
        End If

        If tipo = "GASTO" Then
            txtTitulo.Text = "GASTOS EN EFECTIVO"
            MyBase.Text = txtTitulo.Text
            TXT_ANOTA.Text = "CONCEPTO:"
        End If
    End Sub

    Private Sub actualiza()
        Dim tot As Double = 0


        For Each container As Control In Panel1.Controls
            If TypeOf container Is TextBox AndAlso container.Name <> "txt_nota" Then
                ' Val gives 0 for blank or non-numeric text, so empty boxes add nothing; a count
                ' of 3 in a box tagged 200 adds 600.
                tot += Val(container.Text) * Val(container.Tag)
            End If
        Next



        txt_total.Text = tot.ToString("C2")
        ' The handlers read this raw Double rather than the currency-formatted Text.
        txt_total.Tag = tot

    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Select Case tipo
            Case "INICIO"
                INICIAR()
            Case "CIERRE"
                cierre()
            Case "DOTABOVEDA"
                dotacion()
            Case "GASTO"
                GASTO()
        End Select

    End Sub

    Private Sub GASTO()
        If txt_nota.Text.Length = 0 Then
            MsgBox("CONCEPTO NO VALIDO")
            Exit Sub
        End If

        Dim total As Double = Val(txt_total.Tag)

        If total <= 0 Then
            MsgBox("VALOR INCORRECTO")
            Exit Sub
        End If

        Dim v As MsgBoxResult = MsgBox("SE DEDUCIRAN " & txt_total.Text & " DE TU CAJA, ES CORRECTO?", MsgBoxStyle.YesNo)
        If v = MsgBoxResult.Yes Then

            INICIA_CAJA(total, "GASTO EN EFECTIVO", "ABONO", txt_nota.Text)
            ' Two identical tickets are printed.
            IMPRIME_TIK(total, "GASTO EN EFECTIVO")
            IMPRIME_TIK(total, "GASTO EN EFECTIVO")

        End If
        ' The form closes whether the user answers Yes or No, so No cancels the operation; failed
        ' checks above leave the form open.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub dotacion()
        If txt_nota.Text.Length = 0 Then
            MsgBox("CONCEPTO NO VALIDO")
            Exit Sub
        End If

        Dim total As Double = Val(txt_total.Tag)

        If total <= 0 Then
            MsgBox("VALOR INCORRECTO")
            Exit Sub
        End If

        Dim v As MsgBoxResult = MsgBox("SE INGRESARAN " & txt_total.Text & " A TU CAJA, ES CORRECTO?", MsgBoxStyle.YesNo)
        If v = MsgBoxResult.Yes Then

            INICIA_CAJA(total, "DOTACION DE CAJA", "CARGO", txt_nota.Text)
            IMPRIME_TIK(total, "DOTACION DE BOVEDA")
            IMPRIME_TIK(total, "DOTACION DE BOVEDA")

        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub INICIAR()
        Dim total As Double = Val(txt_total.Tag)

        ' Unlike GASTO and dotacion, a zero total is accepted here.
        If total < 0 Then
            MsgBox("INICIO NO VALIDO")
            Exit Sub
        End If

        ' The opening amount cannot exceed what CALCULABOVEDA reports.
        If total > CALCULABOVEDA() Then
            MsgBox("FONDOS INSUFUCIENTES")
            Exit Sub
        End If

        ' The same total is posted as ABONO through quitaBoveda and as CARGO through INICIA_CAJA;
        ' the date saved under inicio is then reset to "?" by cierre.
        quitaBoveda(total, "INICIO DE CAJA", "ABONO")
        INICIA_CAJA(total, "INICIO DE CAJA", "CARGO", "NO")
        SaveSetting("prendario", "keys", "inicio", Now.ToString("yyyy-MM-dd").ToUpper)
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cierre()



        Dim TOTALARRENDADO As Double = Val(txt_total.Tag)
        Dim sistema As Double = calcula_caja()
        Dim sobran As Double
        ' A count below the system figure is rejected. If the count is equal or higher, the
        ' difference is posted: with a system figure of 1000 and a count of 1050, sobran is 50.
        If sistema > TOTALARRENDADO Then
            MsgBox("La caja no cuadra")

            Exit Sub

        Else
            sobran = TOTALARRENDADO - sistema

        End If
        If sobran > 0 Then

            INICIA_CAJA(sobran, "SOBRANTE", "CARGO", "NO")
        End If

        INICIA_CAJA(TOTALARRENDADO, "CIERRE DE CAJA", "ABONO", "NO")
        ' Starts whatever path is stored under the procesa setting.
        Dim ruta As String = GetSetting("prendario", "keys", "procesa", "")
        Process.Start(ruta)
        SaveSetting("prendario", "keys", "inicio", "?")
        IMPRIME_TIK(TOTALARRENDADO, "CIERRE DE CAJA")
        Me.Close()


        Me.Dispose()

    End Sub

    Private Sub IMPRIME_TIK(ByVal TOTAL As Double, ByVal CONCEPTO As String)
        Dim myFonts As New CRUFLBarCodeWizLib.FontsClass()
        Dim text As String = Now.ToString("yyMMdd")
        ' The barcode text is yyMMdd followed by the total rounded to at least five digits, so
        ' 1234.6 becomes 01235.
        text += TOTAL.ToString("00000")

        Dim rpt As New Cierre
        rpt.SetParameterValue("@code", myFonts.Code128a(text))
        rpt.SetParameterValue("@user", Environment.UserName.ToUpper)
        rpt.SetParameterValue("@monto", TOTAL)
        rpt.SetParameterValue("@nota", txt_nota.Text)
        rpt.SetParameterValue("@titulo", CONCEPTO)


        Try
            ' A print failure only shows a message; the caller's INICIA_CAJA postings have already
            ' been made.
            rpt.PrintOptions.PrinterName = GetSetting("prendario", "keys", "ticket", "")
            rpt.PrintToPrinter(1, True, 1, 1)

        Catch ex As Exception
            MsgBox("error al imprimir")

        End Try

    End Sub

End Class
