'Stand-in for the closing's processing program (setting procesa), which the pawnshop's main
'system provides: it only records, in procesa.log beside itself, that it ran.
Module procesa
    Sub Main()
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "procesa.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & Environment.NewLine)
    End Sub
End Module
