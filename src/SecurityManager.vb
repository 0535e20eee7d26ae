Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' The licence check: the machine's serial, and whether an activation key belongs to it.
''' </summary>
Public Class SecurityManager

    ''' <summary>
    ''' Returns an array whose first element is this machine's serial: 12 characters, taken from
    ''' the machine's name and processors, so it is the same at every start.
    ''' </summary>
    Public Function GetSerial() As String()
        Return New String() {Digest("serial", Environment.MachineName.ToUpperInvariant() & "|" & Environment.ProcessorCount)}
    End Function

    ''' <summary>
    ''' True only for the activation key that belongs to this machine's serial.
    ''' </summary>
    Public Function CheckKey(ByVal key As String) As Boolean
        If key Is Nothing OrElse key.Length <> 12 Then Return False
        Return String.Equals(key.ToUpperInvariant(), Digest("activation", GetSerial()(0)), StringComparison.Ordinal)
    End Function

    Private Function Digest(ByVal purpose As String, ByVal text As String) As String
        Using hasher As New HMACSHA256(Encoding.UTF8.GetBytes("BullsHit Converter " & VersionNo & " " & purpose))
            Dim hash() As Byte = hasher.ComputeHash(Encoding.UTF8.GetBytes(text))
            Return BitConverter.ToString(hash, 0, 6).Replace("-", "")
        End Using
    End Function

End Class

''' <summary>
''' Kept by the activation window; nothing in the program calls on it.
''' </summary>
Public Class KeyGenerator
End Class
