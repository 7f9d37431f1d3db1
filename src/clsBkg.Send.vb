Partial Public Class clsBkg

    ''' <summary>
    ''' Sends every entry the chain's forms collected, ends the transaction with the received-from
    ''' and sends the invoice entry frmInvCmd chose.
    ''' </summary>
    Private Sub send_cmds()
        send_entries(True)
    End Sub

    ''' <summary>
    ''' The same entries as send, but the last one is typed into the terminal and left for the
    ''' agent to enter.
    ''' </summary>
    Public Sub Send_NoEnter()
        send_entries(False)
        Show_Amadeus()
    End Sub

    ''' <summary>
    ''' Deletions go first, while the element numbers they name still hold; then the client, the
    ''' segments, the itinerary remarks, the charges and the payment lines.
    ''' </summary>
    Private Function pnr_cmds() As List(Of String)
        Dim cmds As New List(Of String)
        For Each cmd As String In New String() {g_delCmd, g_cliCmd,
                g_cruMisCmd, g_turMisCmd, g_insMisCmd, g_gkAirCmd, g_tfraRUCmd, g_tfrbRUCmd, g_carCmd, g_htlcmd,
                g_airRmkCmd, g_cruCmd, g_turCmd, g_preCruCmd, g_postCruCmd, g_tfraCmd, g_tfrbCmd, g_tfrRIICmd,
                g_insCmd, g_insRIICmd, g_priRiiCmd, g_farsavCmd,
                g_priCmd, g_tfrRiaCmd, g_discCmd, g_cruRiaCmd, g_turRiaCmd, g_insRiaCmd, g_carRiaCmd, g_htlRiaCmd,
                g_feeSvcCmd, g_feeRiaCmd, g_payCmd}
            If cmd <> "" Then cmds.Add(cmd)
        Next
        Return cmds
    End Function

    Private Sub send_entries(enterlast As Boolean)
        Dim cmds As List(Of String) = pnr_cmds()
        Dim tPNR As New s1aPNR.PNR
        oSess = New k1aHostToolKit.HostSession
        If g_InvCmd <> "JustEnd" Then
            ' ER needs a ticketing element, so one is added when the PNR has none.
            tPNR.RetrievePNR(oSess, "RT")
            notktl = tPNR.TicketElements.Count = 0
            If notktl Then cmds.Add(TKTL & UCase(Format(Today, "ddMMM")))
            cmds.Add(receivedby & ";ER")
            If g_InvCmd <> "" Then cmds.Add(g_InvCmd)
        End If
        For i As Integer = 0 To cmds.Count - 1
            If i = cmds.Count - 1 And Not enterlast Then
                oSess.Send(cmds(i), False)
                Exit Sub
            End If
            oResp = oSess.Send(cmds(i), True)
            If InStr(oResp.Text, "RP/") = 0 And cmds(i) <> g_InvCmd Then
                MsgBox("Amadeus did not take " & cmds(i) & crlf & oResp.GetLineFromBuffer(1))
                Exit Sub
            End If
        Next
        trancompleted = True
    End Sub

    ''' <summary>
    ''' Brings the terminal's window forward so the agent can press Enter; where there is no such
    ''' window, nothing happens.
    ''' </summary>
    Private Sub Show_Amadeus()
        Try
            For Each AApp As Process In Process.GetProcesses()
                If InStr(UCase(AApp.ProcessName), "SHOWCASE") > 0 Then
                    SetForegroundWindow(FindWindow(Nothing, AApp.MainWindowTitle))
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
