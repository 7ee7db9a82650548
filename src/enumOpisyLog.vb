''' <summary>
''' Log entry kinds written to tabLog.fldIDOpis; each value is the ID of its row in tabLogOpisy.
''' </summary>
Public Enum enumOpisyLog
    login = 1
    loginOff = 2
    loginFail = 3
End Enum
