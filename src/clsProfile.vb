' Displays the profile PDN/TTOUR on its own host session. It then writes the profile's line count
' and each returned line to a file, and reports how many lines were written.
Imports AmadeusProfile

Public Class clsProfile

    Private oSess As New k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse

    Public totalfare As String
    Public totalpax As Integer
    Public recloc As String
    Public totalairsegs As Integer
    Const mtab As Char = Chr(9)
    Const crlf As Char = Chr(13)


    Public Sub GetElements()

        Dim eName As AmadeusProfile.NoteElement
        Dim coll As VBA.Collection
        Dim elem As Object
        Dim line As String = "", elemcnt As Integer
        elemcnt = 1

        Dim reccount As Integer = 0
        Dim s1 As New s1aPNR.PNR
        Dim prfl As New AmadeusProfile.Profile
        ' The file is overwritten on each call, and Finally closes it even if the display throws,
        ' in which case the count message is skipped.
        Dim sw1 As New System.IO.StreamWriter("c:\Amadeus\clsprofile.txt")
        Try
            eName = New AmadeusProfile.NoteElement
            elemcnt = 1
            prfl.DisplayProfile(oSess, "PDN/TTOUR")

            Dim coll2 As New Collection

            coll = prfl.GetProfileLines

            sw1.WriteLine(prfl.NumberOfLines.ToString)

            For Each elem In coll
                line = elem
                sw1.WriteLine(line.ToString)
                elemcnt = elemcnt + 1
            Next

        Finally
            sw1.Close()
        End Try
        MsgBox("Got " & CStr((elemcnt - 1)) & " items")

    End Sub


End Class
