''' <summary>
''' Collects outbound and return trip details, checks that the four city fields are filled, and
''' builds a semicolon-separated remark command that it hands back through the shared booking
''' object's g_airRmkCmd field. Typing an outbound origin or destination copies it into the opposite
''' return field, and changing the outbound date copies it to the return date, so the return leg
''' defaults to the reverse trip. OK sets DialogResult to OK only after a command is built, while
''' Back clears the command and returns No. bkg must be assigned before either button is clicked.
''' </summary>
Public Class frmAirRmks
    Public bkg As clsBkg
    Private outdate As Date
    Private retdate As Date
    Private outfrom As String
    Private outto As String
    Private retfrom As String
    Private retto As String
    Private airline As String
    Private errmsg As String
    Private airRmkCmd As String

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        outdate = dtpOut.Value
        retdate = dtpRet.Value
        outto = txtOutTo.Text
        outfrom = txtOutFrom.Text
        retto = txtRetTo.Text
        retfrom = txtRetFrom.Text
        airline = txtAirline.Text
        ' The fields are checked in the order OutTo, OutFrom, RetTo, RetFrom. The first empty one
        ' gets focus, and DialogResult stays unset so the dialog remains open.
        If outto = "" Then
            lblErr.Text = "Required Field"
            txtOutTo.Focus()
        Else
            If outfrom = "" Then
                lblErr.Text = "Required Field"
                txtOutFrom.Focus()
            Else
                If retto = "" Then
                    lblErr.Text = "Required Field"
                    txtRetTo.Focus()
                Else
                    If retfrom = "" Then
                        lblErr.Text = "Required Field"
                        txtRetFrom.Focus()
                    Else
                        ' Each segment starts with RII and segments are joined by semicolons,
                        ' giving for example "RIIAir from X to Y on <date> on Z;RII Returns from Y
                        ' to X on <date>". Dates use the full month name, the day without a
                        ' leading zero and a four-digit year.
                        airRmkCmd = "RIIAir from " + outfrom + " to " + outto + " on " + Format(outdate, "MMMM d yyyy")
                        If airline <> "" Then
                            airRmkCmd = airRmkCmd + " on " + airline
                        End If
                        airRmkCmd = airRmkCmd + ";RII Returns from " + retfrom + " to " + retto + " on " + Format(retdate, "MMMM d yyyy")
                        ' The optional free-text lines become extra RII segments only when they
                        ' are non-empty.
                        If txtRII1.TextLength > 0 Then
                            airRmkCmd = airRmkCmd + ";RII" + txtRII1.Text
                        End If
                        If txtRII2.TextLength > 0 Then
                            airRmkCmd = airRmkCmd + ";RII" + txtRII2.Text
                        End If
                        bkg.g_airRmkCmd = airRmkCmd
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        airRmkCmd = ""
        ' Clearing the shared field stops the caller from picking up a command built earlier.
        bkg.g_airRmkCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub dtpOut_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpOut.ValueChanged
        ' The return date is overwritten on every outbound change, so the return date must be set
        ' after the outbound date.
        dtpRet.Value = dtpOut.Value
    End Sub


    Private Sub txtOutFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutFrom.TextChanged
        If txtOutFrom.TextLength = 0 Then
            ' Light yellow marks an empty required field.
            txtOutFrom.BackColor = Color.LightYellow
        Else
            txtOutFrom.BackColor = Color.White
        End If
        ' This overwrites any manual edit to the return destination. It also fires
        ' txtRetTo_TextChanged, which recolours that box.
        txtRetTo.Text = txtOutFrom.Text
    End Sub

    Private Sub txtOutTo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutTo.TextChanged
        If txtOutTo.TextLength = 0 Then
            txtOutTo.BackColor = Color.LightYellow
        Else
            txtOutTo.BackColor = Color.White
        End If
        txtRetFrom.Text = txtOutTo.Text
    End Sub


    Private Sub txtRetFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRetFrom.TextChanged
        If txtRetFrom.TextLength = 0 Then
            txtRetFrom.BackColor = Color.LightYellow
        Else
            txtRetFrom.BackColor = Color.White
        End If
    End Sub

    Private Sub txtRetTo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRetTo.TextChanged
        If txtRetTo.TextLength = 0 Then
            txtRetTo.BackColor = Color.LightYellow
        Else
            txtRetTo.BackColor = Color.White
        End If
    End Sub
End Class
