Imports System.IO
Imports System.Drawing.Printing

''' <summary>
''' Prints a text in the chosen font, one page after another, as frmMain.PrintIt and its
''' pd_PrintPage print a file.
''' </summary>
Public Class clsTxtPrint

    Public Font As Font = New Font("Courier New", 10)
    Private WithEvents pd As New PrintDocument
    Private strText As String
    Private TexttoPrint As StringReader

    Public Sub New(ByVal strTxt As String)
        strText = strTxt
    End Sub

    Public Sub Print()
        TexttoPrint = New StringReader(strText)
        Try
            pd.Print()
        Catch ex As Exception
            MsgBox(ex.Message, , "Print Error")
        End Try
        TexttoPrint.Close()
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pd.PrintPage
        Dim linesPerPage As Single = e.MarginBounds.Height / Font.GetHeight(e.Graphics)
        Dim count As Integer = 0
        Dim line As String = Nothing

        While count < linesPerPage
            line = TexttoPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            e.Graphics.DrawString(line, Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + count * Font.GetHeight(e.Graphics), New StringFormat())
            count += 1
        End While
        ' A line still in hand means the page filled up before the text ended.
        e.HasMorePages = line IsNot Nothing
    End Sub
End Class
