''' <summary>
''' Reversibly scrambles strings: encode reverses the text and shifts each character, and decode
''' undoes both steps, so decode(encode(s)) returns s.
''' </summary>
Module modMain
    Public Function encode(ByVal decodestr As String) As String
        Dim newstring As String = ""
        Dim counter As Integer
        counter = decodestr.Length
        Do While counter > 0
            ' Adds 20 plus the character's original 1-based position, so "AB" gives B+22 then
            ' A+21, producing "XV".
            newstring = newstring & Chr(Asc(Mid(decodestr, counter, 1)) + 20 + counter)
            counter = counter - 1
        Loop
        encode = newstring
    End Function

    Public Function decode(ByVal encodestr As String) As String
        Dim newstring As String = ""
        Dim counter As Integer
        Dim counter2 As Integer
        counter = 1
        counter2 = encodestr.Length
        Do While counter <= encodestr.Length
            ' Because this reads backwards, counter equals the original position that encode
            ' added.
            newstring = newstring & Chr(Asc(Mid(encodestr, counter2, 1)) - 20 - counter)
            counter = counter + 1
            counter2 = counter2 - 1
        Loop
        decode = newstring
    End Function

End Module
