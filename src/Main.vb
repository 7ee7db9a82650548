' Starts the application and holds shared helpers. Main copies the configured connection string
' into the named settings and checks that the SQL server opens. On success it shows the login
' dialog, stores the user in CurrentLogUser and shows the start form modally; otherwise it shows a
' configuration form and returns. The helpers are key filters for numeric text boxes, a
' placeholder-based number formatter and yearly next-number lookups over tabDodatkis. The last
' helper converts an amount to Polish words: naSlowo splits the value into millions, thousands and
' a remainder, and Slowo spells each group of up to three digits.
Imports System.Data.SqlClient

Module Main

    ''' <summary>
    ''' Shared record of the logged-in user; its fields stay at their defaults until the login
    ''' dialog reports success.
    ''' </summary>
    Public CurrentLogUser As New LogUser

    Sub Main()
        Dim frmLogin As New frmUserLogin
        ' Both named connection settings get the configured string before anything reads them;
        ' TestConnectionToSQL reads TalsaVikConnectionString, so this must run first.
        My.Settings("TalsaVikConnectionString") = My.Settings.ConnectionString
        My.Settings("Talsavik2ConnectionString") = My.Settings.ConnectionString
        'Sprawdzenie połączenia z serwerem SQL
        If TestConnectionToSQL() = True Then
            'Otwarcie formularza logowania
            With frmLogin
                ' Blocks until the login dialog closes; booOK and the user fields are read from
                ' the form afterwards, so the form object must still exist here.
                .ShowDialog()
                If .booOK = True Then
                    CurrentLogUser.ID = .intIDUser
                    CurrentLogUser.Login = .strLogin
                    CurrentLogUser.Imie = .strImie
                    CurrentLogUser.Nazwisko = .strNazwisko

                    Login()
                Else
                    ' End after LoginFail terminates the process at once, so the start form is
                    ' never reached without a successful login.
                    LoginFail()
                    End
                End If
                .Timer1.Enabled = False
                .Close()
            End With


            Dim frmStart As New frmStart
            ' Runs the rest of the session modally; LoginOff runs only after this form closes, and
            ' End then terminates the process.
            frmStart.ShowDialog()
            LoginOff()
            End

        Else
            MsgBox("Brak połączenia z bazą", MsgBoxStyle.Critical, "QUARITRO_integracja")
            Dim frmKonf As New frmKonfiguracjaBazy
            ' After the configuration form closes, Main returns without ever showing the login
            ' form.
            frmKonf.ShowDialog()
            frmKonf.Close()
        End If
    End Sub
    Public Function TestConnectionToSQL() As Boolean
        Dim strConnection As String = My.Settings.TalsaVikConnectionString
        ' Opens and closes a connection only to prove the server is reachable; any exception, such
        ' as a bad string or an unreachable server, yields False instead of propagating.
        Try
            Dim myConnection As New SqlConnection(strConnection)
            myConnection.Open()
            myConnection.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Returns True when the typed key should be rejected. Allowed keys are digits (48 to 57),
    ''' backspace (8), Ctrl+C (3), Ctrl+V (22) and, once only, the comma (44).
    ''' </summary>
    Public Function TrapKeyWithDecimal(ByVal KCode As String, ByVal txtText As String) As Boolean
        ' The key is appended to a copy of the text so that the comma count below includes the key
        ' being typed.
        txtText = txtText & Chr(KCode)
        ' More than one comma means a comma is already present: "12,5" plus "," gives two commas,
        ' so the comma is refused, while "12,5" plus "3" gives one and falls through.
        If Len(txtText) - Len(txtText.Replace(",", "")) > 1 Then
            If (KCode >= 48 And KCode <= 57) Or KCode = 8 Or KCode = 3 Or KCode = 22 Then
                TrapKeyWithDecimal = False
            Else
                TrapKeyWithDecimal = True
            End If
            Exit Function
        End If
        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Or KCode = 44 Or KCode = 3 Or KCode = 22 Then
            TrapKeyWithDecimal = False
        Else
            TrapKeyWithDecimal = True
        End If

    End Function
    ''' <summary>
    ''' Same key filter as TrapKeyWithDecimal without the comma, for whole-number fields; txtText is
    ''' not used.
    ''' </summary>
    Public Function TrapKeyNotDecimal(ByVal KCode As String, ByVal txtText As String) As Boolean
        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Or KCode = 3 Or KCode = 22 Then
            TrapKeyNotDecimal = False
        Else
            TrapKeyNotDecimal = True
        End If
    End Function
    'Tworzenie stringa <numer_miesieczny>/<rok>
    Public Function MakeNumer(strFormat As String, intNumer As Integer, intRok As Integer) As String
        Dim strResult As String = strFormat
        ' <n2> gives the number padded to two digits (7 gives "07") and <n> gives it unpadded; no
        ' placeholder is a substring of another, so the replacement order does not matter.
        strResult = strResult.Replace("<n2>", intNumer.ToString("00"))
        strResult = strResult.Replace("<n>", intNumer.ToString("0"))
        strResult = strResult.Replace("<rok>", intRok.ToString("0"))
        strResult = strResult.Replace("<r>", intRok - 2000.ToString("0"))
        Return strResult
    End Function
    ''' <summary>
    ''' Next housing number for the year of datData: the highest fldNumerMieszkaniowy among rows
    ''' entered from 1 January to 31 December of that year, plus one, or 1 when that year has no
    ''' rows, so numbering restarts each year.
    ''' </summary>
    Public Function GetNumerDodatek(datData As Date) As Integer
        Dim db As New TalsaVikClasses1DataContext

        Dim dataOD As Date = DateSerial(Year(datData), 1, 1)
        Dim dataDO As Date = DateSerial(Year(datData), 12, 31)
        Dim r = From rowDodatki In db.tabDodatkis _
                Where (rowDodatki.fldDataWpisu >= dataOD And rowDodatki.fldDataWpisu <= dataDO) _
                Order By rowDodatki.fldNumerMieszkaniowy Descending Select rowDodatki

        ' Any and First each send a query to the database through the data context.
        If r.Any Then
            Dim row As tabDodatki = r.First
            Return row.fldNumerMieszkaniowy + 1
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Same yearly numbering as GetNumerDodatek but over fldNumerEnergetyczny, so the two sequences
    ''' in the same table are counted independently.
    ''' </summary>
    Public Function GetNumerDodatekEnergetyczny(datData As Date) As Integer
        Dim db As New TalsaVikClasses1DataContext

        Dim dataOD As Date = DateSerial(Year(datData), 1, 1)
        Dim dataDO As Date = DateSerial(Year(datData), 12, 31)
        Dim r = From rowDodatki In db.tabDodatkis _
                Where (rowDodatki.fldDataWpisu >= dataOD And rowDodatki.fldDataWpisu <= dataDO) _
                Order By rowDodatki.fldNumerEnergetyczny Descending Select rowDodatki

        If r.Any Then
            Dim row As tabDodatki = r.First
            Return row.fldNumerEnergetyczny + 1
        End If
        Return 1
    End Function

    Public Function naSlowo(wartosc As Decimal, strWaluta As String) As String
        Dim s As String = ""
        Dim gr As Decimal
        Dim i As Decimal
        Dim t As Decimal
        ' gr holds the fraction scaled to hundredths; e.g. 1234,56 gives gr 56 and a whole part of
        ' 1234, which is spelled "jeden tysiąc dwieście trzydzieści cztery " before " 56/100 " and
        ' the currency.
        gr = wartosc - Int(wartosc)
        gr = gr * 100
        wartosc = Int(wartosc)
        ' Millions group: 1 takes "milion", 2 to 4 take "miliony", and larger counts are decided
        ' by FormaDwaDoCztery.
        If wartosc >= 1000000 Then
            t = wartosc / 1000000
            t = Int(t)
            If t = 1 Then
                s = s & Slowo(t) & "milion "
            ElseIf t < 5 Then
                s = s & Slowo(t) & "miliony "
            Else
                ' From 5 millions up, e.g. 22 takes "miliony"; others take "milionów", e.g. 25 or 112.
                If FormaDwaDoCztery(t) Then
                    s = s & Slowo(t) & "miliony "
                Else
                    s = s & Slowo(t) & "milionów "
                End If
            End If
            ' Removing the millions leaves less than 1,000,000 for the thousands step.
            wartosc = wartosc - (t * 1000000)
        End If
        ' Thousands follow the same grammar as millions: 5 gives "tysięcy", 23 gives "tysiące".
        If wartosc >= 1000 Then
            i = wartosc / 1000
            i = Int(i)
            If i = 1 Then
                s = s & Slowo(i) & "tysiąc "
            ElseIf i < 5 Then
                s = s & Slowo(i) & "tysiące "
            Else
                If FormaDwaDoCztery(i) Then
                    s = s & Slowo(i) & "tysiące "
                Else
                    s = s & Slowo(i) & "tysięcy "
                End If
            End If
            wartosc = wartosc - (i * 1000)
        End If
        ' The remainder is below 1000; a zero remainder adds no words, so 0 yields only the
        ' currency.
        t = Int(wartosc)
        s = s & Slowo(t)
        If gr <> 0 Then
            s = s & " " & gr.ToString("0") & "/100 "
        End If
        s = s & strWaluta

        Return s

    End Function

    ''' <summary>
    ''' True where a count of 5 or more takes the plural of 2 to 4 ("miliony", "tysiące"): a last
    ''' digit of 2 to 4 outside 12 to 14.
    ''' </summary>
    Private Function FormaDwaDoCztery(ByVal liczba As Decimal) As Boolean
        ' The last digit is x - Int(x/10)*10 and the last two are x - Int(x/100)*100; e.g. 113
        ' gives 3 and 13, so the result is False.
        Return (liczba - Int(liczba / 10) * 10) >= 2 And (liczba - Int(liczba / 10) * 10) <= 4 And Not ((liczba - Int(liczba / 100) * 100) >= 12 And (liczba - Int(liczba / 100) * 100) <= 14)
    End Function

    '----- slowo -----
    Private Function Slowo(ByVal liczba As Decimal) As String

        Dim setki As Decimal
        Dim dziesiatki As Decimal
        Dim jednosci As Decimal

        ' Static tables are refilled on every call; index 0 holds an empty string, so zero digits
        ' add nothing.
        Static sSetki(10) As String
        Static sDziesiatki(10) As String
        Static sJednosci(20) As String

        setki = 0
        dziesiatki = 0
        jednosci = 0

        sSetki(0) = ""
        sSetki(1) = "sto "
        sSetki(2) = "dwieście "
        sSetki(3) = "trzysta "
        sSetki(4) = "czterysta "
        sSetki(5) = "pięćset "
        sSetki(6) = "sześćset "
        sSetki(7) = "siedemset "
        sSetki(8) = "osiemset "
        sSetki(9) = "dziewięćset "


        sDziesiatki(0) = ""
        sDziesiatki(1) = "dziesięć "
        sDziesiatki(2) = "dwadzieścia "
        sDziesiatki(3) = "trzydzieści "
        sDziesiatki(4) = "czterdzieści "
        sDziesiatki(5) = "pięćdziesiąt "
        sDziesiatki(6) = "sześćdziesiąt "
        sDziesiatki(7) = "siedemdziesiąt "
        sDziesiatki(8) = "osiemdziesiąt "
        sDziesiatki(9) = "dziewięćdziesiąt "

        sJednosci(0) = ""
        sJednosci(1) = "jeden "
        sJednosci(2) = "dwa "
        sJednosci(3) = "trzy "
        sJednosci(4) = "cztery "
        sJednosci(5) = "pięć "
        sJednosci(6) = "sześć "
        sJednosci(7) = "siedem "
        sJednosci(8) = "osiem "
        sJednosci(9) = "dziewięć "
        sJednosci(10) = "dziesięć "
        sJednosci(11) = "jedenaście "
        sJednosci(12) = "dwanaście "
        sJednosci(13) = "trzynaście "
        sJednosci(14) = "czternaście "
        sJednosci(15) = "piętnaście "
        sJednosci(16) = "szesnaście "
        sJednosci(17) = "siedemnaście "
        sJednosci(18) = "osiemnaście "
        sJednosci(19) = "dziewiętnaście "

        ' Only the last three digits are spelled, because the input is first reduced modulo 1000.
        liczba = liczba - (Int(liczba / 1000) * 1000)
        ' Digits are extracted arithmetically; e.g. 317 gives units 7, tens 1 and hundreds 3.
        jednosci = liczba - (10 * Int(liczba / 10))
        dziesiatki = Int(liczba / 10) - (10 * Int(liczba / 100))
        setki = Int(liczba / 100) - (10 * Int(liczba / 1000))

        ' A tens digit of 1 folds into the units so that 10 to 19 use their own words: 317 becomes
        ' units 17 and tens 0, giving "trzysta siedemnaście ".
        If dziesiatki = 1 Then
            dziesiatki = 0
            jednosci = jednosci + 10
        End If

        ' Every word carries a trailing space, so callers append suffixes such as "tysiąc "
        ' directly.
        Return sSetki(setki) & sDziesiatki(dziesiatki) & sJednosci(jednosci)

    End Function

End Module
