' Holds one booking's state in public fields (amounts, dates, vendor and cruise details, and a set
' of command strings) that callers can set freely, and send hands off to send_cmds. The
' constructor runs init to set a few defaults, and PricedTotal sums the priced amounts. The
' payment helpers work as a chain: ParseFOPLine turns a payment line into a label and passes any
' card text to ParseCCFOP. ParseCCFOP splits that text into card code, digits and expiry, and it
' checks the expiry with CkXpDate. mask_cc separately hides the middle of a card number.
Imports System
Imports SC = ZalraVel
Imports System.Data.OleDb
Imports System.Data.DataRow


Partial Public Class clsBkg

    Private notktl As Boolean

    Public Declare Auto Function FindWindow Lib "USER32.DLL" (
                               ByVal lpClassName As String,
                               ByVal lpWindowName As String) As IntPtr

    Public Declare Auto Function SetForegroundWindow Lib "USER32.DLL" (
                               ByVal hWnd As IntPtr) As Boolean


    Private Const crlf As String = vbCrLf
    Public AgyCCforVendor, DoNotEnter, cruiseandair, cruiseonly, g_Inv_NoEnter, hotelInAma, ndPOC, trancompleted As Boolean
    Public g_InvCmd, g_airRmkCmd, g_carCmd, g_carRiaCmd, g_cliCmd, g_cruCmd, g_cruMisCmd, g_cruRiaCmd, g_delCmd, g_discCmd, g_exchCmd, g_exchFPOCmd, g_exchRIACmd, g_exchTWDCmd, g_farsavCmd, g_feeRiaCmd, g_feeSvcCmd, g_gkAirCmd, g_htlRiaCmd, g_htlcmd, g_insCmd, g_insMisCmd, g_insRIICmd, g_insRiaCmd, g_payCmd, g_postCruCmd, g_preCruCmd, g_priCmd, g_priRiiCmd, g_tfrRiaCmd, g_tfrRIICmd, g_tfraCmd, g_tfrbCmd, g_tfraRUCmd, g_tfrbRUCmd, g_turCmd, g_turMisCmd, g_turRiaCmd As String
    Public g_testmode As Boolean
    Public TKTL, aian, cabin, cfm, cruiseline, debarkcity, debarkcityname, deck As String
    Public depdate As Date
    Public destination As String
    Public duedate As Date
    Public embarkcity, embarkcityname, exchType As String
    Public exchbase, exchcomm, exchpenalty, exchtaxes, exchtotal, finalamt, finalcomm As Double
    Public fop, fpccmask, fpccstr As String
    Public fpdate As Date
    Public fpxp As String
    Public fsFull, fsLow, fsReason As String
    Public grpinvcode As String
    Public hotelname As String
    Public invcomm, invtotal As Double
    Public invtype, itin, msNum As String
    Public numnts As Double
    Public numpax, paxnum As Integer
    Public paytype, propertycode As String
    Public rcvdate As Date
    Public receivedby As String
    Public retdate As Date
    Public seating, segcity, segcityname As String
    Public segdate As Date
    Public shipname, smoking, submitto, table, tourco As String
    Public ttlairfare, ttlairtax, ttldiscount, ttlfuelcharge, ttlothertaxes, ttlprice, ttltaxes, ttltransfers, ttlvenins As Double
    Public ttnum, turadddescript, turdescript, turdestcity, turhotelname, turmealplan, turtransfers, vencode, venname As String
    Private WithEvents oSess As k1aHostToolKit.HostSession
    Private oResp As k1aHostToolKit.HostResponse
    Private oSessions As k1aHostToolKit.HostSessions
    Private oHosts As k1aHostToolKit.Hosts
    Private oHost As k1aHostToolKit.Host

    Sub New()
        init()
    End Sub

    ''' <summary>
    ''' Calling init again resets only trancompleted, TKTL and receivedby; every other public field
    ''' keeps its last value.
    ''' </summary>
    Public Sub init()
        trancompleted = False
        TKTL = "TKTL"
        receivedby = "RFLORNEZO"

    End Sub

    Public Sub send()

        send_cmds()

    End Sub

    ''' <summary>
    ''' The invoice total as priced: price, taxes, air, vendor insurance and transfers.
    ''' </summary>
    Public Function PricedTotal() As Double
        ' ttldiscount, ttlfuelcharge and ttlothertaxes are left out of the sum, so setting a
        ' discount does not lower this total.
        Return ttlprice + ttltaxes + ttlairfare + ttlairtax + ttlvenins + ttltransfers
    End Function

    ''' <summary>
    ''' Keeps the first and last four characters and puts one X for each character between them, so
    ''' 1234567890123456 becomes 1234XXXXXXXX3456. Input shorter than eight characters gives PadLeft
    ''' a negative width, which throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function mask_cc(ccnumstr As String) As String

        Dim masked, newmask As String

        masked = ""
        newmask = ""

        masked = Mid(ccnumstr, 1, 4) + masked.PadLeft(Len(ccnumstr) - 8, "X")
        masked = masked + ccnumstr.Substring(Len(ccnumstr) - 4, 4)

        newmask = masked

        Return newmask

    End Function

    ''' <summary>
    ''' Compares an MMYY expiry with today's two-digit year and month. A later year passes whatever
    ''' the month, and an earlier year fails. In the current year the card is good through its
    ''' expiry month, so if today formats as 30 and 06, then 0530 fails, 0630 passes and 0131
    ''' passes.
    ''' </summary>
    Public Function CkXpDate(expire As String) As Boolean

        Dim yy As String
        Dim mm As String
        Dim MyCurYear As String
        Dim MyCurMonth As String
        Dim valyear As Integer
        Dim curyear As Integer
        Dim valmonth As Integer
        Dim curmonth As Integer

        If expire.Length <> 4 Then
            Return False
        End If

        MyCurYear = Format(Today, "yy")
        MyCurMonth = Format(Today, "MM")

        mm = Mid(expire, 1, 2)
        yy = Mid(expire, 3, 2)

        If Not IsNumeric(MyCurYear) Then
            Return False
        Else
            If Not (IsNumeric(MyCurMonth)) Then
                Return False
            Else
                valyear = 0
                valmonth = 0
                curyear = 0
                curmonth = 0

                ' A failed conversion leaves that value and every later one at 0. A non-numeric
                ' month or year therefore compares as year 0 and returns False whenever the
                ' current year is above 00.
                Try
                    curyear = CInt(MyCurYear)
                    curmonth = CInt(MyCurMonth)
                    valmonth = CInt(mm)
                    valyear = CInt(yy)
                Catch ex As Exception

                End Try

                If valmonth > 12 Or valmonth < 0 Then
                    Return False
                Else

                    If valyear > curyear Then
                        Return True
                    End If

                    If valyear < curyear Then
                        Return False
                    End If

                    If valyear = curyear Then
                        If valmonth < curmonth Then
                            Return False
                        Else
                            Return True
                        End If
                    End If

                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Each check can overwrite the one before, so the last match wins. CHECK gives CHECK,
    ''' otherwise CASH gives CASH, otherwise any CC gives ParseCCFOP's result for the text from the
    ''' first CC to the end. Only when none of these appear does the result stay as the line with O/
    ''' or PAX removed; empty input returns an empty string.
    ''' </summary>
    Public Function ParseFOPLine(fopline As String) As String

        Dim CCname As String = ""

        If fopline = "" Then Return CCname
        If InStr(fopline, "+", CompareMethod.Binary) > 0 Then
            If InStr(fopline, "CC", CompareMethod.Binary) > 0 Then
                Dim x, y As Integer
                x = InStr(fopline, "CC", CompareMethod.Binary)
                y = InStr(x, fopline, "/", CompareMethod.Binary)
                If y > 0 Then CCname = Mid(fopline, x + 2, y + 4 - x)
            End If
        End If

        ' Both replacements start from the original line, so when it holds O/ and PAX only the PAX
        ' marker is removed.
        If fopline.Contains("O/") Then CCname = fopline.Replace("O/", "")
        If fopline.Contains("PAX ") Then CCname = fopline.Replace("PAX ", "")
        If fopline.Contains("CHECK") Then
            CCname = "CHECK"
        Else
            If fopline.Contains("CASH") Then
                CCname = "CASH"
            Else
                If fopline.Contains("CC") Then
                    CCname = ParseCCFOP(Mid(fopline, InStr(fopline, "CC", CompareMethod.Binary), Len(fopline) - InStr(fopline, "CC", CompareMethod.Binary) + 1))
                End If
            End If
        End If

        Return CCname

    End Function

    ''' <summary>
    ''' Rebuilds card text as CC plus code, digits and /MMYY. Every CC is removed first, and under
    ''' 16 remaining characters returns Invalid CC FOP. For example, CCVI4111222233334444/1230
    ''' yields VI, 4111222233334444 and 1230; the expiry is replaced by four spaces if CkXpDate
    ''' rejects it.
    ''' </summary>
    Public Function ParseCCFOP(fop As String) As String

        Dim CCname, CCnum, CCxp, fopmod As String
        CCname = ""
        CCnum = ""
        CCxp = ""
        fopmod = ""
        Dim idx As Integer = 0
        Dim numfound As Boolean
        Dim retCC As String = ""

        If InStr(fop, "CC", CompareMethod.Binary) > 0 Then
            fopmod = fop.Replace("CC", "")
        Else
            fopmod = Trim(fop)
        End If

        If fopmod.Length < 16 Then retCC = "Invalid CC FOP" : Return retCC

        ' IsNumeric judges both lead characters together, so a lead such as V1 is kept as the
        ' code, and its 1 is still gathered into the digits below.
        If Not IsNumeric(Mid(fopmod, 1, 2)) Then
            CCname = Mid(fopmod, 1, 2)
        Else
            CCname = ""
        End If

        idx = 1
        ' Scans at most 29 characters. It skips characters before the first digit, appends digits,
        ' and stops at the first non-digit after them. Only a slash there makes the next four
        ' characters the expiry; otherwise the result ends in a bare slash.
        Do While idx < 30
            If IsNumeric(Mid(fopmod, idx, 1)) Then
                CCnum = CCnum & Mid(fopmod, idx, 1)
                If CCnum.Length > 0 Then numfound = True
                idx = idx + 1
            Else
                If numfound Then
                    If Mid(fopmod, idx, 1) = "/" Then
                        CCxp = Mid(fopmod, idx + 1, 4)
                        If Not CkXpDate(CCxp) Then
                            CCxp = "    "
                        End If
                        Exit Do
                    Else
                        Exit Do
                    End If
                Else
                    idx = idx + 1
                End If
            End If
        Loop

        retCC = "CC" & CCname & CCnum & "/" & CCxp
        Return retCC
    End Function


End Class
