''' <summary>
''' A dialog that records optional transfers to the ship and from the ship for the booking in bkg,
''' which the caller must set before the form loads. Radio button handlers turn each leg's inputs
''' and the amount box on or off, and the amount box turns light yellow while it is enabled and
''' empty. On OK the entries are checked, built into text segments that each end in a semicolon, and
''' written back to bkg with the total amount, closing with OK. Back clears those same bkg fields
''' and closes with No.
''' </summary>
Public Class frmTransfers
    Public bkg As clsBkg
    ''' <summary>
    ''' Rebuilt on every OK click and then copied into bkg.
    ''' </summary>
    Private tfraCmd, tfrbCmd, tfrRiaCmd As String


    Private Sub frmTransfers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both legs start as included.
        rdoFromShipYes.Checked = True
        rdo2ShipYes.Checked = True
        ' Setting dtpDep fires dtpDep_ValueChanged, which copies it into dtpRet, so the return
        ' date must be assigned afterwards or it would end up equal to the departure date.
        dtpDep.Value = bkg.depdate
        dtpRet.Value = bkg.retdate
         
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim amount As Double = 0.0
        ' Cleared first so a message from an earlier attempt does not remain after this one
        ' passes.
        lblErr.Text = ""

        ' Each included leg needs a location and a provider; the first empty field gets focus and
        ' the click ends with the form still open.
        If rdo2ShipYes.Checked Then
            If txt2ShipFrom.TextLength = 0 Then
              lblErr.Text = "To location is required"
              txt2ShipFrom.Focus()
              Exit Sub
            End If
            If txt2ShipProv.TextLength = 0 Then
                lblErr.Text = "To Provider is required"
                txt2ShipProv.Focus()
                Exit Sub
            End If
        End If

        If rdoFromShipYes.Checked Then
            If txtFromShip2.TextLength = 0 Then
                lblErr.Text = "From location is required"
                txtFromShip2.Focus()
                Exit Sub
            End If
            If txtFromShipProv.TextLength = 0 Then
                lblErr.Text = "From Provider is required"
                txtFromShipProv.Focus()
                Exit Sub
            End If
        End If

      
        tfraCmd = "" : tfrbCmd = "" : tfrRiaCmd = ""
        ' With both legs excluded no amount is asked for, amount stays 0, and only tfraCmd carries
        ' a note; tfrbCmd and tfrRiaCmd stay empty.
        If rdo2ShipNo.Checked And rdoFromShipNo.Checked Then
            tfraCmd &= "RIITransfers are not included;"
        Else
            If txtAmount.TextLength = 0 Then
              lblErr.Text = "Amount is required"
              txtAmount.Focus()
              Exit Sub
            End If
            ' Checked before CDbl so the conversion below does not throw on text such as "abc".
            If Not IsNumeric(txtAmount.Text) Then
              lblErr.Text = "Invalid Amount"
              txtAmount.Focus()
              Exit Sub
            End If

      
            amount = CDbl(txtAmount.Text)

            If rdo2ShipYes.Checked Then
                tfraCmd = "RII" & txt2ShipFrom.Text & " to ship transfers are included;"
                ' The date and the time come from two separate pickers: the month name, the day
                ' without padding and a four-digit year, then a 12-hour time with AM or PM.
                tfraCmd = tfraCmd & "RIIOn " & Format(dtpDep.Value, "MMMM d yyyy") & " at " & Format(dtpDepTime.Value, "hh:mm tt") & ";"
                tfraCmd = tfraCmd & "RIIprovided by " & txt2ShipProv.Text & ";"
            End If
            If rdoFromShipYes.Checked Then
                tfrbCmd = "RIIShip to " & txtFromShip2.Text & " transfers are included;"
                tfrbCmd = tfrbCmd & "RIIOn " & Format(dtpRet.Value, "MMMM d yyyy") & " at " & Format(dtpArrTime.Value, "hh:mm tt") & ";"
                tfrbCmd = tfrbCmd & "RIIprovided by " & txtFromShipProv.Text & ";"
            End If
            ' "#.00" always writes two decimals, so 125.5 becomes "125.50", and 0.5 becomes ".50"
            ' with no leading zero; the RIA segment repeats the same figure.
            tfrRiaCmd = "RIITransfer total price is " & Format(amount, "#.00") & ";"
            tfrRiaCmd = tfrRiaCmd & "RIA" & Format(amount, "#.00") & "-MTransfers;"
        End If
        ' Written even when both legs are excluded, so any values saved by an earlier OK are
        ' replaced.
        bkg.ttltransfers = amount
        bkg.g_tfraCmd = tfraCmd
        bkg.g_tfrbCmd = tfrbCmd
        bkg.g_tfrRiaCmd = tfrRiaCmd
        ' Setting DialogResult closes the modal form and returns OK to the caller.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Clears everything an earlier OK stored in bkg, so no transfers survive a Back.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        tfraCmd = ""
        tfrbCmd = ""
        tfrRiaCmd = ""
        bkg.g_tfraCmd = ""
        bkg.g_tfrbCmd = ""
        bkg.g_tfrRiaCmd = ""
        bkg.ttltransfers = 0.0
        DialogResult = System.Windows.Forms.DialogResult.No
      
    End Sub

    Private Sub dtpDep_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDep.ValueChanged
        ' A return date picked earlier is overwritten each time the departure date changes.
        dtpRet.Value = dtpDep.Value
    End Sub


    ''' <summary>
    ''' Unchecking rdo2ShipNo fires its own handler, whose Else branch re-enables the to-ship inputs
    ''' and the amount box.
    ''' </summary>
    Private Sub rdo2ShipYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo2ShipYes.CheckedChanged
        If rdo2ShipYes.Checked Then
            rdo2ShipNo.Checked = False
        End If
    End Sub

    Private Sub rdoFromShipYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFromShipYes.CheckedChanged
        If rdoFromShipYes.Checked Then
            rdoFromShipNo.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' The amount box is disabled only when the from-ship leg is also No.
    ''' </summary>
    Private Sub rdo2ShipNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo2ShipNo.CheckedChanged
        If rdo2ShipNo.Checked Then
            txt2ShipFrom.Enabled = False
            txt2ShipProv.Enabled = False
            dtpDep.Enabled = False
            dtpDepTime.Enabled = False
            dtpDep.Enabled = False
            If rdoFromShipNo.Checked Then
                txtAmount.BackColor = Color.White
                txtAmount.Enabled = False
            End If
        Else
            txt2ShipFrom.Enabled = True
            txt2ShipProv.Enabled = True
            dtpDep.Enabled = True
            dtpDepTime.Enabled = True
            txtAmount.Enabled = True
        End If
    End Sub

    Private Sub rdoFromShipNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFromShipNo.CheckedChanged
        If rdoFromShipNo.Checked Then
            txtFromShip2.Enabled = False
            txtFromShipProv.Enabled = False
            dtpArrTime.Enabled = False
            dtpRet.Enabled = False
            If rdo2ShipNo.Checked = True Then
                txtAmount.Enabled = False
            End If
        Else
            txtFromShip2.Enabled = True
            txtFromShipProv.Enabled = True
            dtpArrTime.Enabled = True
            dtpRet.Enabled = True
            txtAmount.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Light yellow marks the box as required only while it is enabled and empty; a disabled box is
    ''' always white.
    ''' </summary>
    Private Sub txtAmount_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.EnabledChanged

        If txtAmount.Enabled Then
            If txtAmount.TextLength = 0 Then
                txtAmount.BackColor = Color.LightYellow
            Else
                txtAmount.BackColor = Color.White
            End If
        Else
            txtAmount.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Keeps the highlight in step with typing, without checking whether the box is enabled.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        If txtAmount.TextLength > 0 Then
            txtAmount.BackColor = Color.White
        Else
            txtAmount.BackColor = Color.LightYellow
        End If

    End Sub
End Class
