Imports Npgsql
Imports System.Data.SQLite
''' <summary>
''' Shared data helpers for two stores. One is a PostgreSQL database, which holds the vault ledger
''' (account '111' in cuentas). The other is a per-user local SQLite file, which holds cash-box
''' movements in tmp_dinero. Each balance function returns the CARGO total minus the ABONO total,
''' and each insert routine adds rows that those balances later sum.
''' </summary>
Module funciones
    ''' <summary>
    ''' Gets the vault balance by running two scalar queries on one command and subtracting. For
    ''' example, cargo 5000 and abono 1200 give 3800.
    ''' </summary>
    Public Function CALCULABOVEDA() As Double
        Dim CAPI_CARGO As Double = 0
        Dim CAPI_ABONO As Double = 0
        Using conn As New NpgsqlConnection(driver)
            ' coalesce turns an empty match into 0, so the scalar converts cleanly to Double.
            Using cmd As New NpgsqlCommand("select coalesce(sum(importe),0) as cargo from cuentas where cuenta = '111' and tipo = 'CARGO'", conn)
                conn.Open()
                CAPI_CARGO = cmd.ExecuteScalar
                conn.Close()
                ' The command text is swapped while the connection is closed, and the connection
                ' is reopened for the second query.
                cmd.CommandText = "select coalesce(sum(importe),0) as abono from cuentas where cuenta = '111' and tipo = 'ABONO'"
                conn.Open()
                CAPI_ABONO = cmd.ExecuteScalar
                conn.Close()
            End Using
        End Using
        Dim total As Double = CAPI_CARGO - CAPI_ABONO
        Return total
    End Function
    ''' <summary>
    ''' Builds the SQLite connection string from the "home" setting plus the uppercased Windows user
    ''' name. For example, home C:\db and user caja1 give "Data Source=C:\db\CAJA1\caja.s3db;".
    ''' </summary>
    Function lite_caja() As String
        Dim HOME As String
        HOME = GetSetting("prendario", "keys", "home", "")
        HOME = My.Computer.FileSystem.CombinePath(HOME, Environment.UserName.ToUpper)
        HOME = My.Computer.FileSystem.CombinePath(HOME, "caja.s3db")
        Return "Data Source=" & HOME & ";"
    End Function
    ''' <summary>
    ''' Connection string for the PostgreSQL database, with the host and password read from the
    ''' registry settings on every call.
    ''' </summary>
    Function driver() As String
        Dim cadena As New NpgsqlConnectionStringBuilder
        cadena.Database = "dorronor"
        cadena.Host = GetSetting("Prendario", "Keys", "server", "")
        cadena.Password = GetSetting("Prendario", "Keys", "password", "")
        cadena.UserName = "postgres"
        cadena.Timeout = 1000
        Return cadena.ConnectionString
    End Function
    ''' <summary>
    ''' Cash-box balance for the user stored in settings: the sum of every money column for CARGO
    ''' rows minus the same sum for ABONO rows.
    ''' </summary>
    Function calcula_caja()
        Dim total As Double = 0
        Dim CARGO, ABONO As Double
        CARGO = 0
        ABONO = 0
        Using conn As New SQLiteConnection(lite_caja)
            Using cmd As New SQLiteCommand("select ifnull(sum(capital) + sum(interes) + sum(almacenaje) + sum(int_mor) + sum(alm_mor) + sum(iva) + sum(penalizacion) + sum(comision) + sum(red),0) as TOTAL from tmp_dinero where tipo = @tipo and usuario =@user", conn)
                cmd.Parameters.AddWithValue("@tipo", "CARGO")
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "user", ""))
                conn.Open()
                CARGO = cmd.ExecuteScalar
                conn.Close()
                ' The parameters are cleared before they are re-added, so the second query binds
                ' ABONO rather than a duplicate name.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@tipo", "ABONO")
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "user", ""))
                conn.Open()
                ABONO = cmd.ExecuteScalar
                conn.Close()
            End Using
        End Using
        total = CARGO - ABONO
        Return total
    End Function
    ''' <summary>
    ''' Records a vault movement dated with the server's current date and time, and tipo decides
    ''' which side of CALCULABOVEDA it counts on.
    ''' </summary>
    Sub quitaBoveda(ByVal importe As Double, ByVal concepto As String, ByVal tipo As String)
        Using conn As New NpgsqlConnection(driver)
            Using cmd As New NpgsqlCommand("insert into cuentas (cuenta,fecha,hora,tipo,doc,importe,referencia) values('111',current_date,current_time,@tipo,0,@importe,@ref)", conn)
                cmd.Parameters.AddWithValue("@tipo", tipo)
                cmd.Parameters.AddWithValue("@importe", importe)
                cmd.Parameters.AddWithValue("@user", Environment.UserName.ToUpper)
                cmd.Parameters.AddWithValue("@ref", concepto)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Adds a cash-box row that carries only a capital amount, with every other money column set to
    ''' 0.
    ''' </summary>
    Sub INICIA_CAJA(ByVal IMPORTE As Double, ByVal operacion As String, ByVal tipo As String, Optional ByVal concepto As String = "NO")
        ' "NO" acts as the default marker, so the concept falls back to the operation name.
        If concepto = "NO" Then
            concepto = operacion
        End If
        Using conn As New SQLiteConnection(lite_caja)
            ' @user fills both usuario and referencia.
            Using cmd As New SQLiteCommand("insert into tmp_dinero (operacion,concepto,capital,interes,almacenaje,int_mor,alm_mor,penalizacion,comision,iva,usuario,fecha,hora,contrato,prenda,referencia,tipo,red) values(@operacion,@concepto,@capi,0,0,0,0,0,0,0,@user,@fecha,@hora,0,0,@user,@tipo,0)", conn)
                cmd.Parameters.AddWithValue("@operacion", operacion)
                cmd.Parameters.AddWithValue("@concepto", concepto)
                cmd.Parameters.AddWithValue("@capi", IMPORTE)
                cmd.Parameters.AddWithValue("@user", GetSetting("Prendario", "keys", "user", ""))
                cmd.Parameters.AddWithValue("@fecha", Now.ToString("yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@hora", Now.ToString("HH:mm:ss"))
                cmd.Parameters.AddWithValue("@tipo", tipo)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
End Module
