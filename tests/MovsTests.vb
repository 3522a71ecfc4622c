''' <summary>
''' Drives the movs review form, whose TabControl holds one page at a time, by scanning codes into
''' its boxes and clicking its page buttons. It checks the confirma tables, documentos and the
''' message boxes shown. Scans go through Caja.Scan, which types each key through OnKeyPress, so the
''' pause after the first key decides whether the form takes the code as scanned. The review ends by
''' closing movs and opening corte for the closing.
''' </summary>
Public Class MovsTests
    Inherits FormTests

    'Opens movs as inicio does.
    Private Function Abre() As prendario_movimientos.movs
        Dim movs As New prendario_movimientos.movs
        movs.Show()
        Return movs
    End Function

    Private Function Pagina(ByVal movs As Form) As String
        ' Assert.Single requires the control to hold exactly one page, so that page's name tells
        ' which step the review is on.
        Return Assert.Single(CType(Find(movs, "TabControl1"), TabControl).TabPages.Cast(Of TabPage)).Name
    End Function

    <Fact>
    Public Sub ReviewGoesPageByPageToTheClosing()
        ' One contract, 31, and one renewal, 255, belong to the user. n_falta counts the contracts
        ' still to be scanned.
        Db("insert into contratos (referencia, usuario) values ('31', @p0)", User)
        Db("insert into refrendos (referencia, mov_user) values ('255', @p0)", User)
        Dim movs = Abre()
        Assert.Equal("TabPage1", Pagina(movs))
        Assert.Equal("1", Find(movs, "n_falta").Text)
        Assert.False(Find(movs, "BTN1").Enabled)

        ' 1F is 31 in hexadecimal, so this scan confirms the only contract and enables BTN1.
        Scan(Find(movs, "txtnuevo"), "ABCDE1F")
        Assert.Equal("0", Find(movs, "n_falta").Text)
        Click(movs, "BTN1")
        Assert.Equal("TabPage2", Pagina(movs))
        Assert.False(Find(movs, "BTN2").Enabled)
        ' This client renewal code has no dash, and FF reads as 255, the renewal inserted above.
        Scan(Find(movs, "txt_rc"), "ABCDEFF")
        Click(movs, "BTN2")
        Assert.Equal("TabPage3", Pagina(movs))
        Assert.False(Find(movs, "btn3").Enabled)
        Scan(Find(movs, "txtre"), "ABCDEFF-1")
        ' These pages need no scan in this test, and the four clicks go from TabPage3 to TabPage7.
        For Each boton In {"btn3", "btn4", "btn5", "btn6"}
            Click(movs, boton)
        Next
        Assert.Equal("TabPage7", Pagina(movs))
        Click(movs, "btn7")

        Assert.True(movs.IsDisposed)
        ' btn7 leaves exactly one corte open, titled with the user's name in capitals. With no
        ' movements and nothing counted, clicking it still posts a CIERRE DE CAJA and shows one
        ' box.
        Dim corte = Application.OpenForms.OfType(Of prendario_movimientos.corte).Single()
        Assert.Equal("CORTE DE CAJA : " & Environment.UserName.ToUpper, corte.Text)
        Click(corte, "KryptonButton1")
        Assert.Equal(1L, Lite("select count(*) from tmp_dinero where operacion = 'CIERRE DE CAJA'"))
        Assert.Single(boxes.Shown)
    End Sub

    'The database password is the setting password.
    <Fact>
    Public Sub ConnectsWithThePasswordSetting()
        Dim movs = Abre()
        SaveSetting("Prendario", "keys", "password", "otra")
        ' Scan calls OnKeyPress by reflection, so the Postgres error arrives wrapped in a
        ' TargetInvocationException.
        Dim fallo = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Scan(Find(movs, "txtnuevo"), "ABCDE1F"))
        Assert.IsType(Of Npgsql.PostgresException)(fallo.InnerException)
    End Sub

    'Each box reads the code after its first five characters, up to a dash, as hexadecimal.
    <Fact>
    Public Sub EachBoxSavesItsScans()
        Dim movs = Abre()
        Scan(Find(movs, "txtnuevo"), "ABCDE1F")
        Scan(Find(movs, "txtnuevo"), "ABCDE2A-E")
        Scan(Find(movs, "txtnuevo"), "ABCDE")
        ' 1F and 2A read as 31 and 42. ABCDE has nothing after its fifth character, so it adds no
        ' row and shows no box.
        Assert.Equal("31,42", Db("select string_agg(referencia, ',' order by referencia) from confirma_nuevos"))
        Assert.Equal("1F/1F-E,2A-E/2A", Db("select string_agg(empresa || '/' || cliente, ',' order by empresa) from documentos"))

        'The client's renewal has no dash; the company's has one.
        Click(movs, "BTN1")
        ' This code has a dash, so the client box refuses it. ABCDE100 reads as 0x100 = 256 and is
        ' saved.
        Scan(Find(movs, "txt_rc"), "ABCDEFF-1")
        Scan(Find(movs, "txt_rc"), "ABCDE100")
        Click(movs, "BTN2")
        ' The company box refuses the dashless 101 and the twice-dashed 101-2-3, and 102-1 reads
        ' as 0x102 = 258. That makes three refusals in all, with the one above.
        Scan(Find(movs, "txtre"), "ABCDE101")
        Scan(Find(movs, "txtre"), "ABCDE101-2-3")
        Scan(Find(movs, "txtre"), "ABCDE102-1")
        Assert.Equal("256", Db("select string_agg(referencia, ',') from confirma_refrendos"))
        Assert.Equal("258", Db("select string_agg(referencia, ',') from confirma_refrendos_e"))
        Assert.Equal(Enumerable.Repeat("Contrato no Valido", 3), boxes.Shown)
    End Sub

    'A code typed by hand, slower than a scanner, is refused unless lock_tec is 0, also where
    'lock_tec was never written.
    <Fact>
    Public Sub HandTypingIsRefused()
        Dim movs = Abre()
        ' A 1500 ms gap after the first key counts as hand typing. Reset left lock_tec at 1, so
        ' the code is refused.
        Scan(Find(movs, "txtnuevo"), "ABCDE1F", 1500)
        Assert.Single(boxes.Shown, Function(texto) texto.StartsWith("Ingresa El Dato con Escanner"))
        ' With lock_tec deleted the refusal still holds, and nothing reaches confirma_nuevos.
        DeleteSetting("Prendario", "keys", "lock_tec")
        Scan(Find(movs, "txtnuevo"), "ABCDE1F", 1500)
        Assert.Equal(0L, Db("select count(*) from confirma_nuevos"))

        SaveSetting("Prendario", "keys", "lock_tec", "0")
        Scan(Find(movs, "txtnuevo"), "ABCDE1F", 1500)
        Assert.Equal(1L, Db("select count(*) from confirma_nuevos"))
    End Sub
End Class
