' Stand-in for the Amadeus terminal's k1aHostConstantsLib library: the key names the program passes to
' HostSession.SendSpecialKey. The terminal stand-in records keys and does not act on them, so the values
' only need to be distinct; AmaCK_RESET is 322 because frmMain.InvoiceSteps.vb sends that literal where
' its sibling sends AmaCK_RESET.
Namespace k1aHostConstantsLib

    Public Enum AmaKeyValues
        k1aEnter = 1
        k1aEscape
        CUA_RIGHT
        CUA_HOME
        CUA_DOWN
        CUA_NEWLINE
        CUA_LEFT
        KEY_ENTER
        KEY_DOWN
        KEY_RIGHT
        KEY_HOME
        KEY_ERASEEOF
        KEY_F7
        KEY_F4
        KEY_INSERT
        AMA_EF
        AMA_TAB
        AMA_PAGEDOWN
        AMA_UP
        AMA_END
        AMA_EOT
        AMA_BACKSPACE
        AMA_PF11
        AMA_PF12
        AMA_LTARROW
        AMA_RTARROW
        AMA_UPARROW
        AMA_DELETECHAR
        xkInsertKey
        xkEndKey
        xkEnterKey
        xkReturnKey
        xkF3Key
        xkHomeKey
        xkDownArrowKey
        k1aAmaKeyValueBackTab
        k1aAmaKeyValueDown
        k1aAmaKeyValueInsert
        k1aAmaKeyValueHome
        k1aKeyHome
        k1aKeyDown
        k1aKeyRight
        k1aKeyTab
        k1aKeyEnd
        k1aKeyUp
        AmaKeyUP
        AmaKeyDOWN
        AmaKeyRIGHT
        AmaKeyEND
        AmaKeyESCAPE
        AmaKeyPgLT
        AmaKeyPgRT
        AmaKeyTAB
        AmaCK_RESET = 322
    End Enum

    ''' <summary>
    ''' The CUA keys as the library also offers them at namespace level (frmMain.ExtrasAndSetup.vb uses
    ''' them unqualified).
    ''' </summary>
    Public Module CuaKeys
        Public Const CUA_RIGHT As AmaKeyValues = AmaKeyValues.CUA_RIGHT
        Public Const CUA_HOME As AmaKeyValues = AmaKeyValues.CUA_HOME
        Public Const CUA_DOWN As AmaKeyValues = AmaKeyValues.CUA_DOWN
        Public Const CUA_NEWLINE As AmaKeyValues = AmaKeyValues.CUA_NEWLINE
        Public Const CUA_LEFT As AmaKeyValues = AmaKeyValues.CUA_LEFT
    End Module

End Namespace
