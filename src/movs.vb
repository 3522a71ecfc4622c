' Runs a step-by-step review screen: staff scan document codes into three boxes, each code is
' decoded and stored as a confirmation in a PostgreSQL database, and each box shows the current
' user's count of items still unconfirmed. A shared key handler times each entry so only fast,
' scanner-like input is processed, then uses the box's name to pick one of three insert routines,
' after which Actualiza_doc reloads the three counts. Each count label enables its page's button
' only at zero. The buttons swap tab pages one at a time, and the last one hands off to the corte
' form for closing.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Npgsql

Public Class movs
    ''' <summary>
    ''' Time of the first keystroke of the current entry; fin is updated on every later keystroke,
    ''' so their gap measures how long the code took to type.
    ''' </summary>
    Private inicio As DateTime
    Private fin As DateTime
    ''' <summary>
    ''' Tells the key handler whether the next non-Enter key starts a new entry (False) or continues
    ''' one (True).
    ''' </summary>
    Private eval As Boolean = False
    Private segundos As Integer = 0
    Public Declare Function BlockInput Lib "User32" (ByVal fBlockit As Boolean) As Boolean
    Public Function lite_caja() As String
        lite_caja = "Data Source=c:\db\caja.s3db;"
    End Function
    ''' <summary>
    ''' Shared by the three scan boxes through AddHandler in movs_Load, so sender is whichever box
    ''' fired.
    ''' </summary>
    Private Sub key_press(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            eval = False
            ' A scanner burst well under a second gives 0 and is processed, while a code typed
            ' over 3 seconds gives 3 and is rejected. With only one key before Enter, fin still
            ' holds the previous reset time, so the gap is zero or negative and passes.
            segundos = DateDiff(DateInterval.Second, inicio, fin)
            ' The registry value is a string compared with 0 by conversion; setting lock_tec to 0
            ' turns the speed check off.
            If GetSetting("Prendario", "keys", "lock_tec", "1") = 0 Then
                segundos = 0
            End If
            If segundos >= 1 Then
                MessageBox.Show("Ingresa El Dato con Escanner " & segundos, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' An empty box leaves here before the reset below, so the box is not cleared and
                ' the timestamps are kept.
                If sender.Text.Length = 0 Then Exit Sub
                ' Late-bound access: the control's Name decides which table receives the code.
                procesa(sender.name, sender.text)
            End If
            inicio = Now()
            fin = Now()
            sender.Clear()
        Else
            If eval = False Then
                inicio = Now()
                eval = True
            Else
                fin = Now()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any unknown name inserts nothing, but the counts are still refreshed.
    ''' </summary>
    Private Sub procesa(ByVal operacion As String, ByVal valor As String)
        Select Case operacion
            Case "txtnuevo"
                AgregaDoc(valor)
            Case "txt_rc"
                AgregaRC(valor)
            Case "txtre"
                AgregaRe(valor)
        End Select
        Actualiza_doc()
    End Sub
    Private Sub AgregaRe(ByVal doc As String)
        If doc.Length > 5 Then
            ' Renewal codes on this step must contain exactly one dash, with more than five
            ' characters before it. Only the part before the dash is kept.
            If doc.Split("-").Count <> 2 OrElse doc.Split("-")(0).Length <= 5 Then
                MessageBox.Show("Contrato no Valido", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Worked example: "XXXXX1A-2" keeps "XXXXX1A", drops the first five characters to get
            ' "1A", and Val("&h1A") gives 26, stored as the text "26".
            doc = doc.Split("-")(0)
            doc = doc.Substring(5, doc.Length - 5)
            ' Val stops at the first non-hex character, so a remainder with no valid hex digits
            ' becomes 0 and is still inserted.
            doc = Val("&h" & doc)
            Using Connection As New NpgsqlConnection(driver)
                Using command As New NpgsqlCommand("insert into confirma_refrendos_e (referencia,fecha) values(@ref,current_date)", Connection)
                    command.Parameters.AddWithValue("@ref", doc)
                    Connection.Open()
                    command.ExecuteNonQuery()
                    Connection.Close()
                End Using
            End Using
        End If
    End Sub
    Private Sub AgregaRC(ByVal doc As String)
        If doc.Length > 5 Then
            ' Codes with exactly one dash belong to the box handled by AgregaRe and are refused
            ' here; codes with no dash or several dashes go on.
            If doc.Split("-").Count = 2 Then
                MessageBox.Show("Contrato no Valido", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Same decoding as AgregaRe: "XXXXX00FF" becomes "00FF", then 255.
            doc = doc.Substring(5, doc.Length - 5)
            doc = Val("&h" & doc) 'Conviertre documento a numeros 
            Using Connection As New NpgsqlConnection(driver)
                Using command As New NpgsqlCommand("insert into confirma_refrendos (referencia,fecha) values(@ref,current_date)", Connection)
                    command.Parameters.AddWithValue("@ref", doc)
                    Connection.Open()
                    command.ExecuteNonQuery()
                    Connection.Close()
                End Using
            End Using
        End If
    End Sub

    Private Sub AgregaDoc(ByVal doc As String)
        If doc.Length > 5 Then
            Dim tmpbool As Boolean = False
            ' A single dash marks the code's variant; only the part before the dash is decoded,
            ' and tmpbool remembers the variant for the second insert.
            If doc.Split("-").Count = 2 Then
                doc = doc.Split("-")(0)
                tmpbool = True
            End If
            ' Needed because the part before the dash may be five characters or fewer, which would
            ' make Substring fail.
            If doc.Length <= 5 Then Exit Sub
            doc = doc.Substring(5, doc.Length - 5)
            ' Keeps the hex text before conversion; the documentos row uses this text, not the
            ' decimal value.
            Dim tmpdoc As String = doc
            doc = Val("&h" & doc) 'Conviertre documento a numeros 
            Using Connection As New NpgsqlConnection(driver)
                Using command As New NpgsqlCommand("insert into confirma_nuevos (referencia,fecha) values(@ref,current_date)", Connection)
                    command.Parameters.AddWithValue("@ref", doc)
                    Connection.Open()
                    command.ExecuteNonQuery()
                    Connection.Close()
                    ' The same command and connection are reused after closing; the parameters are
                    ' cleared so only @emp and @cli remain.
                    command.CommandText = "insert into documentos (empresa,cliente) values(@emp,@cli)"
                    command.Parameters.Clear()
                    ' A dashed code puts the "-E" suffix on empresa, an undashed one puts it on
                    ' cliente, so exactly one of the two columns carries it.
                    command.Parameters.AddWithValue("@emp", If(tmpbool = True, tmpdoc & "-E", tmpdoc))
                    command.Parameters.AddWithValue("@cli", If(tmpbool = True, tmpdoc, tmpdoc & "-E"))
                    Connection.Open()
                    command.ExecuteNonQuery()
                    Connection.Close()
                End Using
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Each query counts rows with refok '0' for the user named in the registry. The labels'
    ''' TextChanged handlers turn these counts into button states.
    ''' </summary>
    Private Sub Actualiza_doc()
        Using connection As New NpgsqlConnection(driver)
            Using cmd As New NpgsqlCommand
                cmd.Connection = connection
                cmd.CommandText = "select count(*) as numero from nuevos_ok where refok = '0' and usuario = @user"
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "User"))
                connection.Open()
                n_falta.Text = cmd.ExecuteScalar
                connection.Close()
                cmd.CommandText = "Select count(*) as numero from refrendo_ok where refok = '0' and mov_user = @user"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "User"))
                connection.Open()
                rc_falta.Text = cmd.ExecuteScalar
                connection.Close()
                cmd.CommandText = "Select count(*) as numero from refrendo_e_ok where refok = '0' and mov_user = @user"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "User"))
                connection.Open()
                re_falta.Text = cmd.ExecuteScalar
                connection.Close()
            End Using
        End Using
    End Sub

    Private Sub movs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Wired here rather than with Handles so one routine serves all three boxes.
        AddHandler txtnuevo.KeyPress, AddressOf key_press
        AddHandler txt_rc.KeyPress, AddressOf key_press
        AddHandler txtre.KeyPress, AddressOf key_press
        Actualiza_doc()

        ' All pages are removed and only page 1 is shown, so staff cannot skip ahead. Each button
        ' replaces the current page with the next one, taking the focus out of it first: under Mono,
        ' removing the page that holds the focus fails.
        For Each tb As TabPage In TabControl1.TabPages.Cast(Of TabPage).ToList()
            TabControl1.Controls.Remove(tb)
        Next
        TabControl1.Controls.Add(TabPage1)
    End Sub

    ''' <summary>
    ''' Built from registry server and password on each call, so every query uses the current
    ''' settings.
    ''' </summary>
    Public Function driver() As String
        With New NpgsqlConnectionStringBuilder
            .Database = "dorronor"
            .Host = GetSetting("Prendario", "Keys", "server")
            .Password = GetSetting("Prendario", "Keys", "password")
            .UserName = "postgres"
            .Timeout = 1000
            driver = .ConnectionString
        End With
    End Function
    ''' <summary>
    ''' Enabled only when n_falta reads zero, so staff cannot leave page 1 while new documents
    ''' remain unconfirmed.
    ''' </summary>
    Private Sub BTN1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN1.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage1)
        TabControl1.Controls.Add(TabPage2)
    End Sub

    Private Sub BTN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN2.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage2)
        TabControl1.Controls.Add(TabPage3)
    End Sub

    Private Sub n_falta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_falta.TextChanged
        ' Val of an empty or non-numeric label gives 0, which also enables the button.
        If Val(n_falta.Text) = 0 Then
            BTN1.Enabled = True
        Else
            BTN1.Enabled = False
        End If
    End Sub

    Private Sub rc_falta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rc_falta.TextChanged
        If Val(rc_falta.Text) = 0 Then
            BTN2.Enabled = True
        Else
            BTN2.Enabled = False
        End If
    End Sub

    Private Sub re_falta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles re_falta.TextChanged
        If Val(re_falta.Text) = 0 Then
            btn3.Enabled = True
        Else
            btn3.Enabled = False
        End If
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage3)
        TabControl1.Controls.Add(TabPage4)
    End Sub

    ''' <summary>
    ''' Unlike BTN1, BTN2 and btn3, this button's state is not tied to any count in this form.
    ''' </summary>
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage4)
        TabControl1.Controls.Add(TabPage5)
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage5)
        TabControl1.Controls.Add(TabPage6)
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        TabControl1.Focus()
        TabControl1.Controls.Remove(TabPage6)
        TabControl1.Controls.Add(TabPage7)
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        MsgBox("Todos tus los documentos fueron revisados, ahora aplicaremos todos los movimientos")
        ' tipo is set before Show so the corte form opens in closing mode; this form is then
        ' closed and disposed.
        corte.tipo = "CIERRE"
        corte.Show()
        Me.Close()
        Me.Dispose()
    End Sub

End Class
