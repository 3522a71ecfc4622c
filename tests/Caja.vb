'What the tests share: the databases, settings and files that tests/run.sh prepared, and the
'forms' controls.
Module Caja
    Public ReadOnly User As String = GetSetting("Prendario", "keys", "user")
    Public ReadOnly Ticket As String = GetSetting("Prendario", "keys", "ticket")
    Public ReadOnly Procesado As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetSetting("Prendario", "keys", "procesa")), "procesa.log")
    Public ReadOnly Password As String = GetSetting("Prendario", "keys", "password")

    'Runs SQL on dorronor with the values as @p0, @p1... and returns the first value.
    Public Function Db(ByVal sql As String, ParamArray values() As Object) As Object
        Return Scalar(New Npgsql.NpgsqlConnection("Host=" & GetSetting("Prendario", "keys", "server") & ";Database=dorronor;Username=postgres;Password=" & Password), sql, values)
    End Function

    'The same on the user's cash box.
    Public Function Lite(ByVal sql As String, ParamArray values() As Object) As Object
        Dim file As String = IO.Path.Combine(GetSetting("Prendario", "keys", "home"), Environment.UserName.ToUpper, "caja.s3db")
        Return Scalar(New System.Data.SQLite.SQLiteConnection("Data Source=" & file & ";"), sql, values)
    End Function

    Private Function Scalar(ByVal conn As Common.DbConnection, ByVal sql As String, ByVal values() As Object) As Object
        Using conn
            Using cmd = conn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    Dim parameter = cmd.CreateParameter()
                    parameter.ParameterName = "@p" & i
                    parameter.Value = values(i)
                    cmd.Parameters.Add(parameter)
                Next
                conn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Reset()
        Db("truncate cuentas, contratos, refrendos, confirma_nuevos, confirma_refrendos, confirma_refrendos_e, documentos")
        Lite("delete from tmp_dinero")
        IO.File.Delete(Ticket)
        SaveSetting("Prendario", "keys", "lock_tec", "1")
        SaveSetting("Prendario", "keys", "password", Password)
    End Sub

    'A movement of the cash box, as the pawnshop's main system writes it.
    Public Sub Movimiento(ByVal operacion As String, ByVal importe As Double, ByVal tipo As String)
        Lite("insert into tmp_dinero (operacion, concepto, capital, interes, almacenaje, int_mor, alm_mor, penalizacion, comision, iva, red, usuario, tipo) values (@p0, @p0, @p1, 0, 0, 0, 0, 0, 0, 0, 0, @p2, @p3)", operacion, importe, User, tipo)
    End Sub

    'Opens corte as inicio does.
    Public Function Abre(ByVal tipo As String) As prendario_movimientos.corte
        Dim corte As New prendario_movimientos.corte
        corte.tipo = tipo
        corte.Show()
        Return corte
    End Function

    Public Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Sub Click(ByVal form As Form, ByVal name As String)
        CType(Find(form, name), Button).PerformClick()
    End Sub

    Public Function Tickets() As String()
        If Not IO.File.Exists(Ticket) Then Return {}
        Return IO.File.ReadAllText(Ticket).Split({Environment.NewLine & Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private ReadOnly OnKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    'Puts the focus in a box and types a code key by key, then Enter, as a scanner does; pause is
    'the time in milliseconds after the first key.
    Public Sub Scan(ByVal box As Control, ByVal code As String, Optional ByVal pause As Integer = 0)
        box.Focus()
        For i As Integer = 0 To code.Length - 1
            OnKeyPress.Invoke(box, {New KeyPressEventArgs(code(i))})
            If i = 0 Then Threading.Thread.Sleep(pause)
        Next
        box.Text = code
        OnKeyPress.Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub
End Module

'Each test starts from empty tables with an answerer of message boxes, and ends with its forms
'closed.
Public MustInherit Class FormTests
    Implements IDisposable

    Protected ReadOnly boxes As MessageBoxes

    Protected Sub New()
        Reset()
        boxes = New MessageBoxes
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxes.Dispose()
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub
End Class

'Answers the message boxes that the forms show, in turn (OK once the answers run out), and keeps
'their texts.
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType.Name = "MessageBoxForm" AndAlso Not answered.Contains(box) Then
                answered.Add(box)
                Shown.Add(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
