' Shows the captured text held in captext and lets the user print it, save it to a chosen file,
' copy it to the clipboard or open a mail message. The caller must set captext and tmpfile before
' the form loads, because Load and every action read them. Printing takes two routes: the button
' hands the whole of tmpfile to clsTxtPrint, while the menu item runs pd, whose PrintPage handler
' reads tmpfile line by line through the shared FiletoPrint reader and PrintFont. DialogResult
' tells the caller what happened: OK after printing, Yes after a successful save and No on cancel.
Option Explicit On
Option Strict On

Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing

Public Class frmCapSave

    Public captext As String
    Public tmpfile As String
    ''' <summary>
    ''' PrintFont and FiletoPrint are set in Print_Click and read in pd_PrintPage, so both must
    ''' exist before pd.Print is called.
    ''' </summary>
    Dim PrintFont As Font
    Dim FiletoPrint As StreamReader 'StreamReader to hold input text
    Private oPrint As clsTxtPrint


    Private Sub frmCapSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtScrCap.Text = captext

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim strTxt As String = ""

        FiletoPrint = New StreamReader(tmpfile)
        ' The whole file is read into one string here, and clsTxtPrint does the page layout
        ' instead of pd_PrintPage.
        strTxt = FiletoPrint.ReadToEnd

        oPrint = New clsTxtPrint(strTxt)
        oPrint.Font = New Font("Courier New", 10)
        oPrint.Print()

        FiletoPrint.Close()

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage

        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = 0
        Dim topMargin As Single = 0
        Dim line As String = Nothing

        Try
            'The PrintPage event is raised for each page
            e.PageSettings.Landscape = False
            'Calculate the number of lines on each page
            linesPerPage = e.MarginBounds.Height / PrintFont.GetHeight(e.Graphics)

            'Get the next lines of the file and print these
            While (count < linesPerPage)
                line = FiletoPrint.ReadLine
                'This test will stop printing when no more
                'lines are found 
                If line Is Nothing Then
                    Exit While
                End If
                ' leftMargin and topMargin stay 0, so lines are drawn from the page's top-left
                ' corner rather than inside MarginBounds; with count 3 and height 15, yPos is 45.
                yPos = topMargin + (count * PrintFont.GetHeight(e.Graphics))
                e.Graphics.DrawString(line, PrintFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                count += 1
            End While

            'If more lines exist, print another page.
            If Not (line Is Nothing) Then
                e.HasMorePages = True
            End If

        Catch ex As Exception
        End Try

    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'use the SaveAs dialog
        Dim sSave As New SaveFileDialog
        Dim filename As String
        Dim SWFilex As StreamWriter

        With sSave


            .AddExtension = True
            .OverwritePrompt = True
            .Title = "Save Captured Data"
            ' The temporary file's path becomes the suggested name, but captext is what gets
            ' written.
            .FileName = tmpfile
            .CheckFileExists = False
            .DefaultExt = ".txt"
            .Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            .OverwritePrompt = True


        End With

        ' Cancelling the dialog leaves DialogResult unset, so the form stays open.
        If sSave.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            filename = sSave.FileName
            Try
                SWFilex = New StreamWriter(filename)
                SWFilex.Write(captext)
                SWFilex.Close()
            Catch ex As Exception
                ' After a write error the form stays open so the user can try another path.
                MsgBox(ex.Message, , "File Save Error")
                Exit Sub
            End Try


        End If

        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.No

    End Sub

    Private Sub CancelMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelMenu.Click, CancelMenu.Click

        ' Only cts1 is hidden; the form itself stays open.
        cts1.Hide()

    End Sub

    Private Sub Email_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Email.Click

        Try


            ' Opens the default mail handler with just a subject; the captured text is not put
            ' into the message.
            System.Diagnostics.Process.Start("mailto:?subject=Screen Capture")

        Catch ex As Exception
            MsgBox("Couldn't create email")
        End Try


    End Sub

    Private Sub CopytoClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopytoClipboard.Click

        ' Clipboard.SetText rejects null or empty text, so those cases are skipped.
        If Not String.IsNullOrEmpty(captext) Then
            System.Windows.Forms.Clipboard.SetText(captext)
        End If

    End Sub

    Private Sub Print_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print.Click
        PrintFont = New Font("Courier New", 10)

        FiletoPrint = New StreamReader(tmpfile)

        Try
            pd.Print()
        Finally
            ' Finally closes the reader that pd_PrintPage used, even if printing throws.
            FiletoPrint.Close()
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Same steps as btnSave_Click, for the menu item.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        'use the SaveAs dialog
        Dim sSave As New SaveFileDialog
        Dim filename As String
        Dim SWFilex As StreamWriter

        With sSave


            .AddExtension = True
            .OverwritePrompt = True
            .Title = "Save Captured Data"
            .FileName = tmpfile
            .CheckFileExists = False
            .DefaultExt = ".txt"
            .Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            .OverwritePrompt = True


        End With

        If sSave.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            filename = sSave.FileName
            Try
                SWFilex = New StreamWriter(filename)
                SWFilex.Write(captext)
                SWFilex.Close()
            Catch ex As Exception
                MsgBox(ex.Message, , "File Save Error")
                Exit Sub
            End Try


        End If

        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub
End Class
