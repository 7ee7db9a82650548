''' <summary>
''' Writes login, logout and failed-login events to the log table, and checks whether the current
''' user holds a named permission. Each routine creates its own data context, runs one insert or one
''' query, and disposes the context before returning, so calls share no database state. All routines
''' except LoginFail read the user ID from CurrentLogUser, so it must be set first.
''' </summary>
Module modUserControl
    Public Sub Login()
        Dim db As New TalsaVikClasses1DataContext
        Dim rowTab As New tabLog With {.IDUser = CurrentLogUser.ID, _
                                       .fldIDOpis = enumOpisyLog.login, _
                                       .fldData = Date.Now}
        db.tabLogs.InsertOnSubmit(rowTab)
        Try
            ' A failed submit is shown in a message box and swallowed, so the caller carries on
            ' even when no log row was written.
            db.SubmitChanges()
        Catch ex As Exception
            MsgBox("Wystąpił błąd przy logowaniu. " & ex.Message, MsgBoxStyle.Critical)
        End Try
        db.Dispose()
    End Sub
    Public Sub LoginOff()
        Dim db As New TalsaVikClasses1DataContext
        Dim rowTab As New tabLog With {.IDUser = CurrentLogUser.ID, _
                                       .fldIDOpis = enumOpisyLog.loginOff, _
                                       .fldData = Date.Now}
        db.tabLogs.InsertOnSubmit(rowTab)
        Try
            db.SubmitChanges()
        Catch ex As Exception
            MsgBox("Wystąpił błąd przy logowaniu. " & ex.Message, MsgBoxStyle.Critical)
        End Try
        db.Dispose()
    End Sub
    Public Sub LoginFail()
        Dim db As New TalsaVikClasses1DataContext
        ' No user ID is set because a failed attempt has no logged-in user, so the row holds only
        ' the event code and time.
        Dim rowTab As New tabLog With {.fldIDOpis = enumOpisyLog.loginFail, _
                                       .fldData = Date.Now}
        db.tabLogs.InsertOnSubmit(rowTab)
        Try
            db.SubmitChanges()
        Catch ex As Exception
            MsgBox("Wystąpił błąd przy logowaniu. " & ex.Message, MsgBoxStyle.Critical)
        End Try
        db.Dispose()
    End Sub
    Public Function testUprawnien(ByVal strUprawnienie As String) As Boolean
        Dim db As New TalsaVikClasses1DataContext

        ' Any returns True on the first matching row, so duplicate rows for one symbol still give
        ' a single True, and the query runs before the context is disposed.
        Dim v = (From rowUprawnienia In db.ViewUserUprawnienias Where rowUprawnienia.fldIDUser = CurrentLogUser.ID _
                And rowUprawnienia.fldSymbol = strUprawnienie Select rowUprawnienia.fldIDUser).Any
        db.Dispose()
        If v Then
            Return True
        Else
            MsgBox("Brak uprawnień " & strUprawnienie, MsgBoxStyle.Critical, "QUARITRO_Produkcja")
            Return False
        End If
    End Function
    Public Function testUprawnienNoMessage(ByVal strUprawnienie As String) As Boolean

        Dim db As New TalsaVikClasses1DataContext

        ' Same lookup as testUprawnien, but a missing permission returns False without showing a
        ' message.
        Dim v = (From rowUprawnienia In db.ViewUserUprawnienias Where rowUprawnienia.fldIDUser = CurrentLogUser.ID _
                And rowUprawnienia.fldSymbol = strUprawnienie Select rowUprawnienia.fldIDUser).Any
        db.Dispose()
        If v Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
