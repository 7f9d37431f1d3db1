' Writes default settings under a LocalMachine registry key and offers two stateless string
' transforms, so calls need no particular order.
Imports ZalraVel
Public Class clsReg
    Sub CreateMySettings()


        My.Computer.Registry.LocalMachine.CreateSubKey("Software\Renviria\LorneZo\Settings")
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Renviria\LorneZo\Settings", "AgencyName", "Example Agency", Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Renviria\LorneZo\Settings", "PseudoCity", "ABC1X000Z", Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Renviria\LorneZo\Settings", "Path", "C:\Program Files\Renviria\LorneZo", Microsoft.Win32.RegistryValueKind.String)


    End Sub

    Public Function encode(ByVal decodestr As String) As String
        Dim e, pd As Integer
        Dim encodestr As String = ""

        pd = decodestr.Length

        For e = pd To 1 Step -1
            ' Walks from the last character back to the first, adding 20 plus the 1-based position
            ' to each character code. For "AB", 'B' gives 66+20+2=88 and 'A' gives 65+20+1=86, so
            ' the result is "88.86.".
            encodestr = encodestr + CStr(Asc(Mid(decodestr, e, 1)) + 20 + e) + "."
        Next
        Return encodestr
    End Function

    Public Function decode(ByVal encodestr As String) As String
        Dim e, pd As Integer
        Dim decodestr As String = ""
        e = 1
        pd = encodestr.Length
        While e <= encodestr.Length
            ' Takes characters from the end backward, subtracting 20 plus the count e from each
            ' code. Results are joined as decimal text with no separators.
            decodestr = decodestr & CStr(Asc(Mid(encodestr, pd, 1)) - 20 - e)
            e = e + 1
            pd = pd - 1
        End While
        Return decodestr

    End Function
End Class
