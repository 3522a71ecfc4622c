''' <summary>
''' Drives the corte form through its count boxes and KryptonButton1, and checks what each tipo
''' leaves behind: the dorronor accounts, the cash box's tmp_dinero rows, the inicio setting, the
''' tickets printed to the ticket file and the procesa log. Each test opens corte with Abre, fills
''' denomination boxes such as txt1000 or txt005 through Text, and then clicks. Refusals and
''' questions are read from boxes.Shown, and answers are queued before the click that raises them.
''' FormTests resets the tables and deletes the ticket file before each test, so every count starts
''' from zero.
''' </summary>
Public Class CorteTests
    Inherits FormTests

    <Fact>
    Public Sub CountsTheTotal()
        Dim corte = Abre("GASTO")
        Find(corte, "txt500").Text = "3"
        Find(corte, "txt005").Text = "2"
        ' Three 500 notes and two five-cent coins give 1500 + 0.10 = 1500.1. The total is read as
        ' a number from the box's Tag and compared to six decimal places.
        Assert.Equal(1500.1, CDbl(Find(corte, "txt_total").Tag), 6)
    End Sub

    <Fact>
    Public Sub InicioMovesTheCountFromTheVaultToTheCashBox()
        ' This cargo of 5000 on account 111, with no abono against it, is the vault balance that
        ' the form shows in txt_nota.
        Db("insert into cuentas (cuenta, tipo, importe) values ('111', 'CARGO', @p0)", 5000)
        Dim corte = Abre("INICIO")
        Assert.Equal(5000.ToString("C2"), Find(corte, "txt_nota").Text)
        Find(corte, "txt1000").Text = "4"
        ' Four 1000 notes make 4000, which is below the 5000 on hand, so the start goes through.
        ' It posts an ABONO of 4000 on account 111 and a CARGO of 4000 in the cash box, writes
        ' today's date to inicio and closes the form.
        Click(corte, "KryptonButton1")

        Assert.Empty(boxes.Shown)
        Assert.Equal(4000.0, CDbl(Db("select importe from cuentas where cuenta = '111' and tipo = 'ABONO' and referencia = 'INICIO DE CAJA'")))
        Assert.Equal(4000.0, CDbl(Lite("select capital from tmp_dinero where tipo = 'CARGO' and operacion = 'INICIO DE CAJA' and usuario = @p0", User)))
        Assert.Equal(Now.ToString("yyyy-MM-dd"), GetSetting("Prendario", "keys", "inicio"))
        Assert.True(corte.IsDisposed)
    End Sub

    <Fact>
    Public Sub InicioRefusesMoreThanTheVault()
        Db("insert into cuentas (cuenta, tipo, importe) values ('111', 'CARGO', @p0)", 5000)
        Db("insert into cuentas (cuenta, tipo, importe) values ('111', 'ABONO', @p0)", 1000)
        Dim corte = Abre("INICIO")
        Find(corte, "txt1000").Text = "4"
        ' The vault holds 5000 - 1000 = 4000, and the count is 4000 + 1 = 4001, one more than
        ' that. The form refuses, and neither database gains a row.
        Find(corte, "txt1").Text = "1"
        Click(corte, "KryptonButton1")

        Assert.Equal({"FONDOS INSUFUCIENTES"}, boxes.Shown)
        Assert.Equal(2L, Db("select count(*) from cuentas"))
        Assert.Equal(0L, Lite("select count(*) from tmp_dinero"))
    End Sub

    'The database password is the setting password.
    <Fact>
    Public Sub InicioConnectsWithThePasswordSetting()
        Dim corte = Abre("INICIO")
        ' The setting changes after the form is already open, so the failing click shows that the
        ' password is read when the posting connects, not when the form loads. The next test's
        ' Reset writes the right password back.
        SaveSetting("Prendario", "keys", "password", "otra")
        Assert.Throws(Of Npgsql.PostgresException)(Sub() Click(corte, "KryptonButton1"))
    End Sub

    <Fact>
    Public Sub CierrePostsTheSurplusAndTheClosing()
        ' A date in inicio marks a started box, and after the closing the test expects the value
        ' "?" in its place.
        SaveSetting("Prendario", "keys", "inicio", "2026-01-01")
        Movimiento("INICIO DE CAJA", 4000, "CARGO")
        Movimiento("GASTO EN EFECTIVO", 500, "ABONO")
        ' procesa appends one line to its log each time it runs. The lines already there are
        ' counted first, so the test can later wait for exactly one more.
        Dim procesados As Integer = If(IO.File.Exists(Procesado), IO.File.ReadAllLines(Procesado).Length, 0)
        Dim corte = Abre("CIERRE")
        Find(corte, "txt1000").Text = "3"
        Find(corte, "txt500").Text = "1"
        Find(corte, "txt50").Text = "2"
        ' The book expects 4000 - 500 = 3500, and the count is 3000 + 500 + 100 = 3600. The extra
        ' 100 is posted as a SOBRANTE cargo, and the closing abono carries the full 3600.
        Click(corte, "KryptonButton1")

        Assert.Empty(boxes.Shown)
        Assert.Equal(100.0, CDbl(Lite("select capital from tmp_dinero where operacion = 'SOBRANTE' and tipo = 'CARGO'")))
        Assert.Equal(3600.0, CDbl(Lite("select capital from tmp_dinero where operacion = 'CIERRE DE CAJA' and tipo = 'ABONO'")))
        Assert.Equal("?", GetSetting("Prendario", "keys", "inicio"))
        Dim tiket As String = Assert.Single(Tickets())
        Assert.Contains("@titulo: CIERRE DE CAJA", tiket)
        Assert.Contains("@monto: 3600", tiket)
        ' The log can be written after the click returns, so the test polls for up to 20 seconds
        ' before it asserts.
        Dim espera As Date = Now.AddSeconds(20)
        Do Until (IO.File.Exists(Procesado) AndAlso IO.File.ReadAllLines(Procesado).Length > procesados) OrElse Now > espera
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal(procesados + 1, IO.File.ReadAllLines(Procesado).Length)
    End Sub

    <Fact>
    Public Sub CierreRefusesAShortage()
        SaveSetting("Prendario", "keys", "inicio", "2026-01-01")
        Movimiento("INICIO DE CAJA", 4000, "CARGO")
        Dim corte = Abre("CIERRE")
        Find(corte, "txt1000").Text = "3"
        Find(corte, "txt500").Text = "1"
        Find(corte, "txt100").Text = "4"
        Find(corte, "txt1").Text = "99"
        Find(corte, "txt005").Text = "19"
        ' 3000 + 500 + 400 + 99 + 19 × 0.05 = 3999.95, which is 0.05 short of the 4000 started
        ' with. The shortage is refused, so only the one movement remains, inicio keeps its date
        ' and no ticket prints.
        Click(corte, "KryptonButton1")

        Assert.Equal({"La caja no cuadra"}, boxes.Shown)
        Assert.Equal(1L, Lite("select count(*) from tmp_dinero"))
        Assert.Equal("2026-01-01", GetSetting("Prendario", "keys", "inicio"))
        Assert.Empty(Tickets())
    End Sub

    <Theory>
    <InlineData("DOTABOVEDA", "SE INGRESARAN {0} A TU CAJA, ES CORRECTO?", "DOTACION DE CAJA", "CARGO", "DOTACION DE BOVEDA")>
    <InlineData("GASTO", "SE DEDUCIRAN {0} DE TU CAJA, ES CORRECTO?", "GASTO EN EFECTIVO", "ABONO", "GASTO EN EFECTIVO")>
    Public Sub DotacionAndGastoPostTheConceptAndPrintTwoTickets(ByVal tipo As String, ByVal pregunta As String, ByVal operacion As String, ByVal movimiento As String, ByVal titulo As String)
        ' Yes answers the confirmation question that both tipos ask before they post.
        boxes.Answers.Enqueue(DialogResult.Yes)
        Dim corte = Abre(tipo)
        Find(corte, "txt500").Text = "2"
        Find(corte, "txt_nota").Text = "CAMBIO"
        ' Two 500 notes give 1000, which appears in the question as currency and as the posted
        ' capital. DOTABOVEDA posts a CARGO under DOTACION DE CAJA but titles its tickets DOTACION
        ' DE BOVEDA, while GASTO uses GASTO EN EFECTIVO for both.
        Click(corte, "KryptonButton1")

        Assert.Equal({String.Format(pregunta, 1000.ToString("C2"))}, boxes.Shown)
        Assert.Equal(1000.0, CDbl(Lite("select capital from tmp_dinero where operacion = @p0 and concepto = 'CAMBIO' and tipo = @p1 and usuario = @p2", operacion, movimiento, User)))
        Dim tikets = Tickets()
        Assert.Equal(2, tikets.Length)
        Assert.All(tikets, Sub(t) Assert.Contains("@titulo: " & titulo, t))
        Assert.All(tikets, Sub(t) Assert.Contains("@nota: CAMBIO", t))
        Assert.All(tikets, Sub(t) Assert.Contains("@monto: 1000", t))
    End Sub

    'A concept and an amount above 0 are needed, and No posts nothing.
    <Theory>
    <InlineData("DOTABOVEDA")>
    <InlineData("GASTO")>
    Public Sub DotacionAndGastoCheckTheirInput(ByVal tipo As String)
        Dim corte = Abre(tipo)
        Find(corte, "txt100").Text = "1"
        ' There is no concept yet, so this click is refused with CONCEPTO NO VALIDO. The next
        ' click has a concept but an empty amount and gets VALOR INCORRECTO. Both boxes take the
        ' default OK.
        Click(corte, "KryptonButton1")
        Find(corte, "txt_nota").Text = "RENTA"
        Find(corte, "txt100").Text = ""
        Click(corte, "KryptonButton1")
        ' No is queued only now, so it answers the third box, the confirmation. The form then
        ' closes without posting or printing.
        boxes.Answers.Enqueue(DialogResult.No)
        Find(corte, "txt100").Text = "1"
        Click(corte, "KryptonButton1")

        Assert.Equal(3, boxes.Shown.Count)
        Assert.Equal({"CONCEPTO NO VALIDO", "VALOR INCORRECTO"}, boxes.Shown.Take(2))
        Assert.Equal(0L, Lite("select count(*) from tmp_dinero"))
        Assert.Empty(Tickets())
        Assert.True(corte.IsDisposed)
    End Sub
End Class
