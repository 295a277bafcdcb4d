' Stand-in for the outside Base32 helper that the licence code calls, which can't be had here:
' RFC 4648 base 32 (alphabet A-Z, 2-7), padded with "=" to a multiple of 8 characters when asked.
Public Module Base32
    Private Const Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"

    Public Function ToBase32String(bytes As Byte(), padding As Boolean) As String
        Dim sb As New System.Text.StringBuilder
        Dim buffer As Integer = 0, bits As Integer = 0
        For Each b As Byte In bytes
            buffer = ((buffer << 8) Or b) And &HFFFF
            bits += 8
            While bits >= 5
                bits -= 5
                sb.Append(Alphabet((buffer >> bits) And 31))
            End While
        Next
        If bits > 0 Then sb.Append(Alphabet((buffer << (5 - bits)) And 31))
        If padding Then
            While sb.Length Mod 8 <> 0
                sb.Append("="c)
            End While
        End If
        Return sb.ToString()
    End Function
End Module
