' Collects a high fare, a low fare and a reason code for a booking, and turns them into a remark
' command on the shared booking object. The caller assigns the reason-code data set through
' farecodes before showing the form, and load fills the fare boxes from the booking. Next checks
' the input, stores the values and the command, then returns OK. Prev clears those same values and
' returns No.
Imports k1aHostToolKit

Public Class frmFareSave
    Public bkg As clsBkg
    Public omv As clsGlobalVars
    Public novendors As Boolean = False
    Private WithEvents oSess As k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse


    ''' <summary>
    ''' The setter binds the reason list. An empty set turns novendors on, and nothing in this form
    ''' turns it off again.
    ''' </summary>
    Public Property farecodes() As DataSet1
        Get
            Return DataSet1
        End Get
        Set(ByVal Value As DataSet1)
            DataSet1 = Value
            Me.FCBindingSource.DataSource = DataSet1
            ' The caller stops the job when there is no reason code to choose.
            If Me.FCBindingSource.Count < 1 Then novendors = True

        End Set
    End Property

    Private Sub frmFareSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With no reason preselected, the user must pick one, because Next rejects a negative
        ' index.
        cboReason.SelectedIndex = -1


        If bkg.fsFull <> "" Then txtHighFare.Text = bkg.fsFull
        If bkg.fsLow <> "" Then txtLoFare.Text = bkg.fsLow
       
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        lblErr.Text = ""

        If cboReason.SelectedIndex < 0 Then
            lblErr.Text = "Reason Code is Required"
            cboReason.Focus()
        Else

            ' A value that fails to convert clears the fare, so fsFull does not keep what it held
            ' before, such as the value shown at load.
            Try
                bkg.fsFull = Format(CDbl(txtHighFare.Text), "F")
            Catch ex As Exception
                bkg.fsFull = ""
            End Try

            Try
                bkg.fsLow = Format(CDbl(txtLoFare.Text), "F")
            Catch ex As Exception
                bkg.fsLow = ""
            End Try

            bkg.fsReason = CStr(cboReason.SelectedValue)

            ' A fare counts only when it is numeric and greater than zero, so an empty or zero
            ' fare is left out of the command.
            Dim hasFull As Boolean = IsNumeric(bkg.fsFull) AndAlso CDbl(bkg.fsFull) > 0
            Dim hasLow As Boolean = IsNumeric(bkg.fsLow) AndAlso CDbl(bkg.fsLow) > 0

            ' For example, fares 450.00 and 300.00 with reason X build "RM*FF450.00*LF300.00*FJX".
            ' A reason with no valid fare gives an empty command and the Nothing Selected error.
            If hasFull Or hasLow Then
                bkg.g_farsavCmd = "RM"

                If hasFull Then bkg.g_farsavCmd = bkg.g_farsavCmd & "*FF" & bkg.fsFull
                If hasLow Then bkg.g_farsavCmd = bkg.g_farsavCmd & "*LF" & bkg.fsLow
                If bkg.fsReason <> "" Then bkg.g_farsavCmd = bkg.g_farsavCmd & "*FJ" & bkg.fsReason
            Else
                bkg.g_farsavCmd = ""
            End If

            If bkg.g_farsavCmd = "" Then
                lblErr.Text = "Nothing Selected"
                txtHighFare.Focus()
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' These are the four values Next sets, so returning No leaves none of them on the booking.
        bkg.fsFull = ""
        bkg.fsLow = ""
        bkg.fsReason = ""
        bkg.g_farsavCmd = ""
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Rewrites a typed fare in fixed-point form when focus leaves the box. Text that is not
    ''' numeric is wiped.
    ''' </summary>
    Private Sub txtHighFare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHighFare.Leave
        If txtHighFare.TextLength > 0 Then

            If IsNumeric(txtHighFare.Text) Then
                Try
                    txtHighFare.Text = Format(CDbl(txtHighFare.Text), "F")
                Catch ex As Exception
                End Try
            Else
                txtHighFare.Text = ""
            End If
        End If

    End Sub


    ''' <summary>
    ''' Works the same way as the high fare box.
    ''' </summary>
    Private Sub txtLoFare_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLoFare.Leave
        If txtLoFare.TextLength > 0 Then

            If IsNumeric(txtLoFare.Text) Then
                Try
                    txtLoFare.Text = Format(CDbl(txtLoFare.Text), "F")
                Catch ex As Exception
                End Try
            Else
                txtLoFare.Text = ""
            End If
        End If

    End Sub


End Class
