'Stand-in for the Crystal Reports engine and the ticket printer: a report prints as text, each
'parameter's name and value on a line, to the file that the printer name names.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

    Public Class ReportClass
        Private ReadOnly parameters As New List(Of KeyValuePair(Of String, Object))

        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            parameters.Add(New KeyValuePair(Of String, Object)(name, value))
        End Sub

        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            If String.IsNullOrEmpty(PrintOptions.PrinterName) Then
                Throw New InvalidOperationException("No printer is named.")
            End If
            Dim page As New System.Text.StringBuilder
            For Each parameter In parameters
                page.AppendLine(parameter.Key & ": " & Convert.ToString(parameter.Value))
            Next
            page.AppendLine()
            For copy As Integer = 1 To nCopies
                IO.File.AppendAllText(PrintOptions.PrinterName, page.ToString())
            Next
        End Sub
    End Class
End Namespace
