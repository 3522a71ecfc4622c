'Stand-in for the BarCodeWiz fonts COM library (CRUFLBarCodeWizLib): encodes text as Code 128
'set A for a barcode font.
Namespace CRUFLBarCodeWizLib

    Public Class FontsClass
        Private Const START_A As Integer = 103
        Private Const STOP_CODE As Integer = 106

        'Start A, the data, the modulo-103 check character and the stop character. Set A holds
        'ASCII 32 to 95 as values 0 to 63 and the control characters 0 to 31 as values 64 to 95.
        Public Function Code128a(ByVal text As String) As String
            Dim result As String = FontChar(START_A)
            Dim check As Integer = START_A
            For i As Integer = 0 To text.Length - 1
                Dim ascii As Integer = AscW(text(i))
                Dim value As Integer
                If ascii >= 32 AndAlso ascii <= 95 Then
                    value = ascii - 32
                ElseIf ascii < 32 Then
                    value = ascii + 64
                Else
                    Throw New ArgumentException("Code 128 A has no character " & text(i))
                End If
                result &= FontChar(value)
                check += (i + 1) * value
            Next
            Return result & FontChar(check Mod 103) & FontChar(STOP_CODE)
        End Function

        'The font draws values 0 to 94 at characters 32 to 126 and values 95 to 106 from 195 on.
        Private Shared Function FontChar(ByVal value As Integer) As Char
            Return ChrW(If(value < 95, value + 32, value + 100))
        End Function
    End Class
End Namespace
