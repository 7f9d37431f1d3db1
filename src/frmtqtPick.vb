''' <summary>
''' Lets the caller pick one entry from tqts, which together with max must be set before the form
''' loads; it returns OK with the choice in tqt, or No when nothing is picked or Prev is pressed.
''' </summary>
Public Class frmtqtPick
    Public tqt As Integer
    Public max As Integer
    Public tqts() As String
    Private Sub frmtqtPick_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboWhichTQT.Items.Clear()
        ' Index 0 is skipped and blank entries are left out, so list positions need not match
        ' array indices.
        For i As Integer = 1 To max
            If tqts(i) <> "" Then
                cboWhichTQT.Items.Add(tqts(i))
            End If
        Next
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If cboWhichTQT.SelectedItem = "" Then
            btnPrev.PerformClick()
            Exit Sub
        End If
        ' The selected text is converted to an Integer here.
        tqt = cboWhichTQT.SelectedItem
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        DialogResult = DialogResult.No
    End Sub
End Class
