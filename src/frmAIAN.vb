''' <summary>
''' Prompts for one value whose meaning depends on the form's caption. Captioned "Hotel Segment Not
''' Found", it only checks for a numeric segment number. Otherwise it needs a client account and
''' sends it to the host before closing with OK.
''' </summary>
Public Class frmAIAN

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        lblErr.Text = ""

        ' The caller must set the caption to exactly this text; any other caption takes the client
        ' account path.
        If Me.Text = "Hotel Segment Not Found" Then
            If txtAIAN.Text = "" Then
                lblErr.Text = "Please Enter a segment number or 0 to Continue"
                txtAIAN.Focus()
            ElseIf IsNumeric(txtAIAN.Text) = False Then
                lblErr.Text = "Please Enter a segment number or 0 to Continue"
                txtAIAN.Focus()
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK

                Me.Close()
            End If

        Else

            If txtAIAN.TextLength < 2 Then
                lblErr.Text = "Client Account Required"
                txtAIAN.Focus()
            Else

                Dim oHS As New k1aHostToolKit.HostSession
                ' Account 123 is sent as "AIAN123" when PrintAIAN is set, otherwise as "RM*AN123".
                If frmMain.oMV.PrintAIAN Then
                    oHS.Send("AIAN" & txtAIAN.Text, True)
                Else
                    oHS.Send("RM*AN" & txtAIAN.Text, True)
                End If
                oHS = Nothing

                Me.DialogResult = Windows.Forms.DialogResult.OK

                Me.Close()

            End If

        End If

    End Sub

    Private Sub txtAIAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAIAN.TextChanged
        ' An empty box is shown light yellow so the required entry stands out.
        If txtAIAN.TextLength = 0 Then
            txtAIAN.BackColor = Color.LightYellow
        Else
            txtAIAN.BackColor = Color.White
        End If
    End Sub

    Private Sub frmAIAN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtAIAN.Focus()
    End Sub

End Class
