' Adds a service-fee MCO to the booking open in a host reservation session. On load the form
' retrieves the PNR, counts existing ARC MCO elements and fare form-of-payment elements, may queue
' a delete of an earlier fee MCO, and settles on a card form of payment, either parsed from the
' PNR or typed into frmCC. btnOk_Click then checks the fields, sends the queued delete, sends the
' MCO entry, reads the PNR again to find the new element and links the payment to it. Load must
' run first, because oSess, oPnr, delCmd and feefop are set there and read by the OK handler.
Option Strict Off
Option Explicit On
Imports ZalraVel
Public Class frmFeeMCO
    Public bkg As clsBkg
    Public oMV As clsGlobalVars
    Private WithEvents oSess As k1aHostToolKit.HostSession
    Dim oResp As k1aHostToolKit.HostResponse
    Dim oPnr As s1aPNR.PNR
    Dim elMCO  'otherelement
    Dim eFP As s1aPNR.FareFormOfPaymentElement
    Dim FeeMCOcmd As String = ""
    Dim oldMCOelno As Integer
    Dim newMCOelno As Integer
    Dim feefop As String = ""
    Dim delCmd As String = ""
    Dim nottypes As Boolean = False
    Dim passn As String = ""
    Dim frmCC As frmCC

    ''' <summary>
    ''' Binding the data set fills the travel type source; with no rows the user is warned and
    ''' nottypes is set.
    ''' </summary>
    Public Property feettsource() As DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal val As DataSet1)
            DataSet1 = val
            TvlTypeBindingSrc.DataSource = DataSet1
            If TvlTypeBindingSrc.Count < 1 Then
                MsgBox("No Travel Types found." & vbCrLf & "Add Travel Types and Try again")
                nottypes = True
            End If
        End Set
    End Property

    Private Sub frmFeeMCO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ModTmp As String = ""
        Dim numITA As Integer = 0, numSvcMCO As Integer = 0
        Dim numFOP As Integer = 0, ToCntr As Integer = 0
        Dim FOPline As String = ""

        ' A numeric stored travel type is matched by value, and any other text by display text;
        ' FindString matches a prefix and gives -1 when nothing matches, which leaves no
        ' selection.
        If oMV.SvcFeeTT <> "" Then
            If IsNumeric(oMV.SvcFeeTT) Then
                cboTT.SelectedValue = oMV.SvcFeeTT
            Else
                cboTT.SelectedIndex = cboTT.FindString(oMV.SvcFeeTT)
            End If
        End If
        ' The default amount is filled only into an empty box and only when positive; format "F"
        ' gives two decimals, so 25 becomes "25.00".
        If txtFeeAmt.TextLength = 0 Then
            If oMV.SvcFeeAM > 0 Then
                txtFeeAmt.Text = Format(oMV.SvcFeeAM, "F")
            End If
        End If

        oSess = New k1aHostToolKit.HostSessionClass

        oPnr = New s1aPNR.PNRClass
        cboFeeDesc.SelectedIndex = 0
        ' An empty PNR text is taken to mean no booking was found, and the dialog aborts.
        oPnr.RetrievePNR(oSess, "RTN,M,F")
        If oPnr.Text = "" Then
            MsgBox("PNR Not found. Terminating", , "MCO Fee")
            Me.DialogResult = Windows.Forms.DialogResult.Abort
        Else
            ' numITA counts every element holding both "MCO" and "XD ARC", and numSvcMCO counts
            ' those that also hold "FA 890-"; oldMCOelno keeps the number of the last such
            ' element. Two ARC MCO lines, one of them issued, give numITA 2 and stop the script.
            For Each elMCO In oPnr.OtherElements
                ModTmp = elMCO.Text
                If InStr(ModTmp, "MCO") > 0 Then
                    If InStr(ModTmp, "XD ARC") > 0 Then
                        If InStr(ModTmp, "FA 890-") > 0 Then
                            If elMCO.elementno > 0 Then
                                oldMCOelno = elMCO.elementno
                            End If
                            numSvcMCO += 1
                        End If
                        numITA += 1
                    End If
                End If
            Next

            ' With more than one name the MCO is linked to passenger 1 unless the user picks
            ' another.
            If oPnr.NameElements.count > 1 Then
                lblErr.Text = "You may have to Passenger Select for this pnr"
                cboPsgrAssoc.SelectedItem = "1"
            End If
            If numITA > 1 Then
                MsgBox("Multiple service fees found.  Please delete them and run script again.")
                ' Calling the Back handler sets DialogResult to No, which closes the dialog once
                ' loading ends.
                btnBack_Click(btnBack, EventArgs.Empty)
            Else
                If numSvcMCO > 0 Then
                    ' Style 4 shows Yes/No buttons; the delete is only queued here and sent from
                    ' btnOk_Click.
                    If MsgBox("Previously issued MCO Fee found. Do you want to delete it?", 4, "Delete old fee?") = vbYes Then
                        delCmd = "XE" & oldMCOelno
                    End If
                End If
                ' Each element number is prefixed and then cut away again, and the first two
                ' characters of the text are dropped. Element 5 with text "FPCCVI4111" gives "5
                ' CCVI4111" and FOPline "CCVI4111". Only the last element's line is kept, and it
                ' is used only when there is exactly one.
                For Each eFP In oPnr.FareFormOfPaymentElements
                    ModTmp = ""
                    ModTmp = eFP.Text
                    ModTmp = eFP.ElementNo & " " & Mid(ModTmp, 3, Len(ModTmp) - 2)
                    FOPline = Mid(ModTmp, 3, Len(ModTmp) - 2)
                    numFOP += 1
                Next
                ' With several payments the user either keys a card in frmCC or the dialog ends
                ' with No; cancelling frmCC also ends with No.
                If numFOP > 1 Then
                    FeeMCOcmd = ""
                    If MsgBox("Multiple Form of Payments Found. Do you want to manually enter a credit card?", 4, "MCO Form of Payment") = vbYes Then
                        frmCC = New frmCC
                        frmCC.ShowDialog()
                        If frmCC.DialogResult = Windows.Forms.DialogResult.Cancel Then
                            Me.DialogResult = Windows.Forms.DialogResult.No
                            Exit Sub
                        Else
                            feefop = frmCC.ccfop
                        End If
                    Else
                        MsgBox("Multiple Form of Payments Found. Please remove all but one and try again")
                        Me.DialogResult = Windows.Forms.DialogResult.No
                    End If
                Else

                    ' A single payment is parsed by the booking object, and only a line holding
                    ' "CC" yields the fee payment without asking.
                    If numFOP = 1 Then
                        FOPline = bkg.ParseFOPLine(FOPline)
                        If InStr(FOPline, "CC") > 0 Then
                            feefop = bkg.ParseCCFOP(FOPline)
                        Else
                            If MsgBox("CC FOP not found. Continue anyway?", 4, "MCO Fee") = vbNo Then
                                btnBack_Click(btnBack, EventArgs.Empty)
                            Else
                                frmCC = New frmCC
                                frmCC.ShowDialog()
                                If frmCC.DialogResult = Windows.Forms.DialogResult.Cancel Then
                                    Me.DialogResult = Windows.Forms.DialogResult.No
                                    Exit Sub
                                Else
                                    feefop = frmCC.ccfop
                                End If
                            End If
                        End If
                    Else
                        If MsgBox("Credit Card FOP not found. Continue anyway?", 4, "MCO Fee") = vbNo Then
                            btnBack_Click(btnBack, EventArgs.Empty)
                        Else
                            frmCC = New frmCC
                            frmCC.ShowDialog()
                            If frmCC.DialogResult = Windows.Forms.DialogResult.Cancel Then
                                Me.DialogResult = Windows.Forms.DialogResult.No
                                Exit Sub
                            Else
                                feefop = frmCC.ccfop
                            End If
                        End If
                    End If

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The fields are checked in the order amount, description, travel type; the first one that is
    ''' empty gets the message and the focus.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblErr.Text = ""
        If txtFeeAmt.TextLength = 0 Then
            lblErr.Text = "Amount is required"
            txtFeeAmt.Focus()
            Exit Sub
        End If
        If cboFeeDesc.Text.Length = 0 Then
            lblErr.Text = "Fee Description is required"
            cboFeeDesc.Focus()
            Exit Sub
        End If
        If cboTT.Text.Length = 0 Then
            lblErr.Text = "Travel Type is required"
            cboTT.Focus()
            Exit Sub
        End If

        ' A selected passenger adds a suffix such as "/P1"; with no selection the MCO is not
        ' linked to a passenger.
        If cboPsgrAssoc.SelectedIndex >= 0 Then
            passn = "/P" & cboPsgrAssoc.SelectedItem
        Else
            passn = ""
        End If
        FeeMCOcmd = "IMCXDARC" & Format(dtpMCO.Value, "ddMMM") & "/USD" & txtFeeAmt.Text & _
                              "/*" & cboFeeDesc.Text & "/**-*TT" & cboTT.SelectedValue & passn
        ' The delete goes before the new entry, so the old fee is gone when the PNR is read again.
        ' It is cleared so that a retry after a rejected entry does not send it twice.
        If delCmd <> "" Then
            oResp = oSess.Send(delCmd, True)
            delCmd = ""
        End If
        oResp = oSess.Send(FeeMCOcmd, True)
        ' Only a reply holding "INVALID FORMAT" counts as a rejection; the form stays open with
        ' the session kept, so the user can correct it and retry.
        If InStr(oResp.Text, "INVALID FORMAT") > 0 Then
            MsgBox("MCO Entry not accepted" & vbCrLf & oResp.Text, , "Service Fee MCO")
        Else
            oPnr.RetrievePNR(oSess, "RTM")
            ' The new MCO is the last ARC MCO element; only it gets the payment link, as one kept
            ' when the delete was declined has its own.
            For Each elMCO In oPnr.OtherElements
                Dim ModTmp As String = ""
                ModTmp = elMCO.Text
                If InStr(ModTmp, "MCO") > 0 Then
                    If InStr(ModTmp, "XD ARC") > 0 Then
                        If elMCO.elementno > 0 Then
                            newMCOelno = CStr(elMCO.elementno)
                        End If
                    End If
                End If
            Next
            ' The payment entry is sent only when an ARC MCO element number was found; feefop is
            ' whatever load settled on.
            If newMCOelno > 0 Then oSess.Send("FP" & feefop & "/L" & newMCOelno, True)
            ' The session and PNR are released only on success, because a failed entry reuses
            ' them.
            oSess = Nothing
            oPnr = Nothing
            MsgBox("Service Fee added to pnr. No ET/ER entered.", , "Service Fee MCO")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Back is also called from load to abandon the fee, and it returns No to the caller.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        FeeMCOcmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' The yellow background marks the required amount while it is empty.
    ''' </summary>
    Private Sub txtTtlPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeeAmt.TextChanged
        If txtFeeAmt.TextLength = 0 Then
            txtFeeAmt.BackColor = Color.LightYellow
        Else
            txtFeeAmt.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The description is recoloured only when its selection changes, not while text is typed.
    ''' </summary>
    Private Sub cboFeeDesc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFeeDesc.SelectedIndexChanged
        If cboFeeDesc.Text = "" Then
            cboFeeDesc.BackColor = Color.LightYellow
        Else
            cboFeeDesc.BackColor = Color.White
        End If
    End Sub
End Class
