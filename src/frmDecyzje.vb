' Maintains decision records in tabDodatki for the date picked in dtpData. The grid is filled
' through the table adapter with that date, and WpiszSumy totals the loaded rows whose period
' contains it. Adding and editing go through frmDecyzjeAdd, whose fields are seeded before
' ShowDialog and read back only when booOK is True; the result is written with a fresh LINQ to SQL
' context before the grid is refilled. Cash and transfer lists are rebuilt by emptying a staging
' table, inserting one row per qualifying amount and then opening a report form, so clearing must
' come before filling. Printed decisions fill My.Settings templates with row values.
Imports System.Data.SqlClient

Public Class frmDecyzje

    ''' <summary>
    ''' Puts the picker on today's date, loads the grid for it and recomputes the totals. Assigning
    ''' a different Value raises dtpData.ValueChanged, which already fills and totals once, so the
    ''' following Fill repeats that work for the same day.
    ''' </summary>
    Private Sub frmDecyzje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.dtpData.Value = Date.Today
        ' The date is handed to the adapter as its query parameter. WpiszSumy applies its own date
        ' filter separately to the rows that come back.
        Me.ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, Me.dtpData.Value)
        WpiszSumy()
    End Sub

    Private Sub btnZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub

    Private Sub dtpData_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpData.ValueChanged
        Dim datData As Date
        ' DateSerial rebuilds the date from year, month and day only, so any time of day the
        ' picker carries is dropped before the Fill. A value at 14:30 on the 15th is passed as
        ' midnight of the 15th.
        datData = DateSerial(dtpData.Value.Year, dtpData.Value.Month, dtpData.Value.Day)
        Me.ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, datData)
        WpiszSumy()
    End Sub

    ''' <summary>
    ''' Opens the dialog for a new decision. IDs are seeded with -1, transfer flags with False, and
    ''' the period is computed from the picked date. Everything read back after ShowDialog is
    ''' whatever the dialog left in its fields.
    ''' </summary>
    Private Sub btnDodaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDodaj.Click
        Dim fmDecyzjeAdd As New frmDecyzjeAdd
        With fmDecyzjeAdd
            .intIDLokalizacja = -1
            .intIDWnioskodawca = -1
            .booPrzelewDodatek = False
            .booPrzelewEnergetyczny = False
            .intIDKontoDodatek = -1
            .intIDKontoEnergetyczny = -1
            .datDataDecyzji = dtpData.Value
            Dim datData As Date
            datData = DateAdd(DateInterval.Month, 1, dtpData.Value)
            ' The period starts on the first day of the month after the picked date: one month is
            ' added and the day is reset to 1. A date in March gives the 1st of April, and a date
            ' in December rolls over to January of the next year.
            datData = DateSerial(Year(datData), Month(datData), 1)
            .datDataOd = datData

            ' The end is six months after the start, minus one day, which is the last day of the
            ' sixth month. A start on the 1st of April gives the 30th of September.
            .datDataDo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 6, datData))
            ' The sequential number and its formatted string come from helpers outside this form,
            ' driven by the picked date and its year. The energy number is left at 0 and empty
            ' here.
            .intNumerDecyzji = GetNumerDodatek(dtpData.Value)
            .strDecyzjaNumer = MakeNumer(My.Settings.FormatMieszkaniowy, .intNumerDecyzji, Year(dtpData.Value))

            .intNumerDecyzjiEnergetyczny = 0
            .strDecyzjaNumerEnergetyczny = ""
            .decProcent = 0.0
            .intIDExtend = 0
            .datDataZlozeniaWniosku = dtpData.Value

            .Text = "Dodaj decyzję"
            fmDecyzjeAdd.ShowDialog()
            ' Nothing is saved unless the dialog set booOK. The overlap check uses the applicant
            ' and start date the dialog returned, not the seeded ones, since the user may have
            ' changed them.
            If .booOK = True Then
                If subTestujCzyJestWnioskodawcaWOkresie(.intIDWnioskodawca, .datDataOd) = False Then
                    ' Arguments are positional and many share a type, so their order must match
                    ' subDecyzje's parameter list exactly. A swap would still compile and would
                    ' store values in the wrong columns.
                    subDecyzje(.strDecyzjaNumer, .datDataOd, .datDataDo, .intIDWnioskodawca, .intIDLokalizacja, .decDodatek, .booPrzelewDodatek, .intIDKontoDodatek, .decEnergetyczny, .booPrzelewEnergetyczny, .intIDKontoEnergetyczny, .datDataDecyzji, .booPrzelewDodatekRyczalt, .intIDKontoDodatekRyczalt, .intIloscOsob, .decDodatekRyczalt, .intNumerDecyzji, .intNumerDecyzjiEnergetyczny, .strDecyzjaNumerEnergetyczny, .decProcent, .intIDExtend, .datDataZlozeniaWniosku)
                    ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, dtpData.Value)
                    WpiszSumy()
                Else
                    ' On overlap nothing is written. The message shows the new period as it came
                    ' back from the dialog.
                    MsgBox("Wnioskodawca " & .txtWnioskodawca.Text & " ma aktywny wniosek w okresie od " & .datDataOd.ToString("d MMMM yyyy") & " do " & .datDataDo.ToString("d MMMM yyyy"), MsgBoxStyle.Critical, Title:="QUARITRO Dodatki")
                End If
            End If
        End With
        fmDecyzjeAdd = Nothing
    End Sub

    ''' <summary>
    ''' Returns True when the applicant already has any decision whose stop date is strictly after
    ''' the proposed start. The stored start is not compared, so a decision lying wholly after the
    ''' proposed start also blocks it. Adjacent periods pass: an existing stop on the 30th of
    ''' September does not block a start on the 1st of October, but it does block a start on the 1st
    ''' of September.
    ''' </summary>
    Private Function subTestujCzyJestWnioskodawcaWOkresie(ByVal intIDWnioskodawca As Integer, ByVal datDataOd As Date) As Boolean
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From timeline In db.tabDodatkis _
                Where timeline.fldIDWnioskodawca = intIDWnioskodawca _
                And timeline.fldDataStop > datDataOd _
                Select timeline.ID
        ' Any becomes an existence test in the database, so no rows are loaded. An applicant with
        ' no decisions yields False.
        If q.Any Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Inserts one tabDodatki row built from the dialog values. fldIDUser comes from CurrentLogUser
    ''' rather than from a parameter, and fldDataWpisu receives the decision date. A failed
    ''' SubmitChanges is reported in a message box and swallowed, so the caller continues and
    ''' refills the grid as if the insert had run.
    ''' </summary>
    Private Sub subDecyzje(ByVal strNumerDecyzji As String, _
                                                 ByVal datDataOd As Date, _
                                                 ByVal datDataDo As Date, _
                                                 ByVal intIDWnioskodawca As Integer, _
                                                 ByVal intIDLokalizacja As Integer, _
                                                 ByVal decDodatek As Decimal, _
                                                 ByVal booDodatekPrzelew As Boolean, _
                                                 ByVal intIDDodatekPrzelew As Integer, _
                                                 ByVal decEnergetyczny As Decimal, _
                                                 ByVal booEnergetycznyPrzelew As Boolean, _
                                                 ByVal intIDEnergetycznyPrzelew As Integer, _
                                                 ByVal datDataDecyzji As Date, _
                                                 ByVal booDodatekRyczaltPrzelew As Boolean, _
                                                 ByVal intDodatekRyczaltIDKonto As Integer, _
                                                 ByVal intIloscOsob As Integer, _
                                                 ByVal decKwotaDodatkuRyczalt As Decimal, _
                                                 ByVal intNumerMieszkaniowy As Integer, _
                                                 ByVal intNumerEnergetyczny As Integer, _
                                                 ByVal strNumerDecyzjiEnergetyczny As String, _
                                                 ByVal decProcent As Decimal, _
                                                 ByVal intIDExtend As Integer, _
                                                 ByVal datDataZlozeniaWniosku As Date)
        Dim db As New TalsaVikClasses1DataContext

        Dim r As New tabDodatki
        r.fldNrDecyzji = strNumerDecyzji
        r.fldDataStart = datDataOd
        r.fldDataStop = datDataDo
        r.fldIDWnioskodawca = intIDWnioskodawca
        r.fldIDLokalizacja = intIDLokalizacja
        r.fldKwotaDodatku = decDodatek
        r.fldDodatekPrzelew = booDodatekPrzelew
        r.fldDodatekIDKonto = intIDDodatekPrzelew
        r.fldKwotaEnergetyczny = decEnergetyczny
        r.fldEnergetycznyPrzelew = booEnergetycznyPrzelew
        r.fldEnergetycznyIDKonto = intIDEnergetycznyPrzelew
        r.fldIDUser = CurrentLogUser.ID
        r.fldDataWpisu = datDataDecyzji
        r.fldDodatekRyczaltPrzelew = booDodatekRyczaltPrzelew
        r.fldDodatekRyczaltIDKonto = intDodatekRyczaltIDKonto
        r.fldIloscOsob = intIloscOsob
        r.fldKwotaDodatkuRyczalt = decKwotaDodatkuRyczalt
        r.fldNumerMieszkaniowy = intNumerMieszkaniowy
        r.fldNumerEnergetyczny = intNumerEnergetyczny
        r.fldNrDecyzjiEnergetyczny = strNumerDecyzjiEnergetyczny

        r.fldIDExtend = intIDExtend
        r.fldProcent = decProcent
        r.fldDataZlozeniaWniosku = datDataZlozeniaWniosku
        db.tabDodatkis.InsertOnSubmit(r)
        Try
            db.SubmitChanges()
        Catch x As Exception
            MsgBox("Wystąpił błąd przy dodawaniu decyzji. " & x.Message, MsgBoxStyle.Critical)
        End Try

        ' The context is disposed whether or not the submit succeeded, because the exception is
        ' caught above.
        db.Dispose()
    End Sub

    ''' <summary>
    ''' Edits the first selected grid row. Its ID is read from cell 0 and the full record is loaded
    ''' with First, which throws if the record no longer exists. Every stored field is copied into
    ''' the dialog before it opens, and the returned values are written back by PoprawDecyzje.
    ''' </summary>
    Private Sub btnPopraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPopraw.Click
        Dim intID As Integer = ViewDodatkiListaDataGridView.SelectedRows(0).Cells(0).Value
        Dim db As New TalsaVikClasses1DataContext
        Dim r = (From c In db.tabDodatkis _
                Where c.ID = intID _
                Select c).First

        Dim fmDecyzjeAdd As New frmDecyzjeAdd
        With fmDecyzjeAdd
            .intIDWnioskodawca = r.fldIDWnioskodawca
            .intIDLokalizacja = r.fldIDLokalizacja
            .booPrzelewDodatek = r.fldDodatekPrzelew
            .booPrzelewEnergetyczny = r.fldEnergetycznyPrzelew
            ' CType converts the stored account IDs to Integer for the dialog's fields. The same
            ' conversion is applied to the lump-sum account below.
            .intIDKontoDodatek = CType(r.fldDodatekIDKonto, Integer)
            .intIDKontoEnergetyczny = CType(r.fldEnergetycznyIDKonto, Integer)
            .decDodatek = r.fldKwotaDodatku
            .decEnergetyczny = r.fldKwotaEnergetyczny
            .datDataOd = r.fldDataStart
            .datDataDo = r.fldDataStop
            .strDecyzjaNumer = r.fldNrDecyzji
            .strDecyzjaNumerEnergetyczny = r.fldNrDecyzjiEnergetyczny
            .intNumerDecyzji = r.fldNumerMieszkaniowy
            .intNumerDecyzjiEnergetyczny = r.fldNumerEnergetyczny
            .decDodatekRyczalt = r.fldKwotaDodatkuRyczalt
            .intIloscOsob = r.fldIloscOsob
            .booPrzelewDodatekRyczalt = r.fldDodatekRyczaltPrzelew
            .intIDKontoDodatekRyczalt = CType(r.fldDodatekRyczaltIDKonto, Integer)
            .strDecyzjaNumerEnergetyczny = r.fldNrDecyzjiEnergetyczny
            .datDataDecyzji = r.fldDataWpisu
            .decProcent = r.fldProcent
            .intIDExtend = r.fldIDExtend
            .datDataZlozeniaWniosku = r.fldDataZlozeniaWniosku
            .Text = "Popraw decyzję"
            .ShowDialog()
            If .booOK = True Then
                ' The energy number string is passed twice, for strNumerDecyzjiEnergetyczny and
                ' for strDecyzjaNumerEnergetyczny, and both receive the same dialog value.
                ' booPrzelewDodatekRyczalt is a Boolean here but an Integer parameter, so VB
                ' converts True to -1 and False to 0.
                PoprawDecyzje(intID, _
                              .strDecyzjaNumer, _
                              .datDataOd, _
                              .datDataDo, _
                              .intIDWnioskodawca, _
                              .intIDLokalizacja, _
                              .decDodatek, _
                              .decEnergetyczny, _
                              .booPrzelewDodatek, _
                              .booPrzelewEnergetyczny, _
                              .intIDKontoDodatek, _
                              .intIDKontoEnergetyczny, _
                              .strDecyzjaNumerEnergetyczny, _
                              .intNumerDecyzji, _
                              .intNumerDecyzjiEnergetyczny, _
                              .decDodatekRyczalt, _
                              .intIloscOsob, _
                              .booPrzelewDodatekRyczalt, _
                              .intIDKontoDodatekRyczalt, _
                              .strDecyzjaNumerEnergetyczny, _
                              .datDataDecyzji, _
                              .decProcent, _
                              .datDataZlozeniaWniosku)
                ' Fill resets the binding position, so the index is saved first and restored
                ' afterwards. It is an index, not an ID: if the refilled rows come back in a
                ' different order, a different row ends up selected.
                Dim currentrowind As Integer
                currentrowind = ViewDodatkiListaBindingSource.Position
                ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, dtpData.Value)
                ViewDodatkiListaBindingSource.Position = currentrowind
                WpiszSumy()
            End If
        End With
        fmDecyzjeAdd = Nothing
    End Sub

    ''' <summary>
    ''' Reloads the record by ID in a new context, overwrites the editable fields and submits.
    ''' fldIDUser and fldIDExtend are not assigned here, so an edit keeps the values stored at
    ''' insert. A submit failure is not caught here and propagates to the click handler.
    ''' </summary>
    Private Sub PoprawDecyzje(ByVal intID As Integer, _
                              ByVal strDecyzjaNumer As String, _
                              ByVal datDataOd As Date, _
                              ByVal datDataDo As Date, _
                              ByVal intIDWnioskodawca As Integer, _
                              ByVal intIDLokalizacja As Integer, _
                              ByVal decDodatek As Decimal, _
                              ByVal decEnergetyczny As Decimal, _
                              ByVal booPrzelewDodatek As Boolean, _
                              ByVal booPrzelewEnergetyczny As Boolean, _
                              ByVal intIDKontoDodatek As Integer, _
                              ByVal intIDKontoEnergetyczny As Integer, _
                              ByVal strNumerDecyzjiEnergetyczny As String, _
                              ByVal intNumerMieszkaniowy As Integer, _
                              ByVal intNumerEnergetyczny As Integer, _
                              ByVal decDodatekRyczalt As Decimal, _
                              ByVal intIloscOsob As Integer, _
                              ByVal booPrzelewDodatekRyczalt As Integer, _
                              ByVal intIDKontoDodatekRyczalt As Integer, _
                              ByVal strDecyzjaNumerEnergetyczny As String, _
                              ByVal datDataDecyzji As Date, ByVal decProcent As Decimal, ByVal datDataZlozeniaWniosku As Date)
        Dim db As New TalsaVikClasses1DataContext
        Dim r = (From c In db.tabDodatkis _
                Where c.ID = intID _
                Select c).First

        r.fldNrDecyzji = strDecyzjaNumer
        r.fldDataStart = datDataOd
        r.fldDataStop = datDataDo
        r.fldIDWnioskodawca = intIDWnioskodawca
        r.fldIDLokalizacja = intIDLokalizacja
        r.fldKwotaDodatku = decDodatek
        r.fldKwotaEnergetyczny = decEnergetyczny
        r.fldDodatekPrzelew = booPrzelewDodatek
        r.fldEnergetycznyPrzelew = booPrzelewEnergetyczny
        r.fldDodatekIDKonto = intIDKontoDodatek
        r.fldEnergetycznyIDKonto = intIDKontoEnergetyczny
        r.fldNrDecyzjiEnergetyczny = strNumerDecyzjiEnergetyczny
        r.fldNumerMieszkaniowy = intNumerMieszkaniowy
        r.fldNumerEnergetyczny = intNumerEnergetyczny
        r.fldKwotaDodatkuRyczalt = decDodatekRyczalt
        r.fldIloscOsob = intIloscOsob
        ' The flag arrives as an Integer, and any non-zero value becomes True. The -1 produced
        ' from a Boolean True is therefore stored as True.
        r.fldDodatekRyczaltPrzelew = (booPrzelewDodatekRyczalt <> 0)
        r.fldDodatekRyczaltIDKonto = intIDKontoDodatekRyczalt
        ' This overwrites the earlier assignment to the same column, so the value saved is
        ' strDecyzjaNumerEnergetyczny.
        r.fldNrDecyzjiEnergetyczny = strDecyzjaNumerEnergetyczny
        r.fldDataWpisu = datDataDecyzji
        r.fldProcent = decProcent
        r.fldDataZlozeniaWniosku = datDataZlozeniaWniosku
        db.SubmitChanges()
    End Sub

    ''' <summary>
    ''' Totals four columns over the rows already in the dataset, not the database. Only rows whose
    ''' start is on or before the picker value and whose stop is on or after it are kept, so both
    ''' ends are inclusive. Each total is a separate pass with the same filter, so a change to the
    ''' filter must be made in all four.
    ''' </summary>
    Private Sub WpiszSumy()
        Dim decSumaDodatek As Decimal
        decSumaDodatek = (From p In Me.TalsaVikDataSet.ViewDodatkiLista _
                          Where p.fldDataStart <= dtpData.Value And p.fldDataStop >= dtpData.Value _
                          Select p.fldKwotaDodatku).Sum()
        Dim decSumaDodatekRyczalt As Decimal
        decSumaDodatekRyczalt = (From p In Me.TalsaVikDataSet.ViewDodatkiLista _
                                 Where p.fldDataStart <= dtpData.Value And p.fldDataStop >= dtpData.Value _
                                 Select p.fldKwotaDodatkuRyczalt).Sum()

        Dim decSumaEnergetyczny As Decimal
        decSumaEnergetyczny = (From p In Me.TalsaVikDataSet.ViewDodatkiLista _
                               Where p.fldDataStart <= dtpData.Value And p.fldDataStop >= dtpData.Value _
                               Select p.fldKwotaEnergetyczny).Sum()

        Dim intIloscOsob As Integer
        intIloscOsob = (From p In Me.TalsaVikDataSet.ViewDodatkiLista _
                               Where p.fldDataStart <= dtpData.Value And p.fldDataStop >= dtpData.Value _
                               Select p.fldIloscOsob).Sum()
        ' The 0.00 format always shows two decimals, with no group separators and with the current
        ' culture's decimal mark. For example, 1234.5 is shown as 1234.50 or 1234,50.
        Me.txtSumaDodatek.Text = decSumaDodatek.ToString("0.00")
        Me.txtSumaDodatekRyczalt.Text = decSumaDodatekRyczalt.ToString("0.00")
        Me.txtSumaEnergetyczny.Text = decSumaEnergetyczny.ToString("0.00")
        Me.txtIloscOsob.Text = intIloscOsob.ToString()
    End Sub

    ''' <summary>
    ''' Asks for confirmation with cells 1 and 2 of the selected row in the prompt. On Yes it
    ''' deletes the record whose ID is in cell 0, then refills the grid and the totals. Only the
    ''' first selected row is affected, even when several are selected.
    ''' </summary>
    Private Sub btnUsun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsun.Click
        If MsgBox("Czy na pewno usunąć dodatek " & ViewDodatkiListaDataGridView.SelectedRows(0).Cells(1).Value & " " & ViewDodatkiListaDataGridView.SelectedRows(0).Cells(2).Value, vbQuestion + vbYesNo) = vbYes Then
            UsunPozycje(ViewDodatkiListaDataGridView.SelectedRows(0).Cells(0).Value)
            Me.ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, dtpData.Value)
            WpiszSumy()
        End If
    End Sub

    ''' <summary>
    ''' Single requires exactly one record with the ID and throws otherwise. The delete is not
    ''' wrapped in Try, so a database refusal reaches the caller before the grid is refilled.
    ''' </summary>
    Private Sub UsunPozycje(ByVal intID As Integer)
        Dim db As New TalsaVikClasses1DataContext
        Dim r = db.tabDodatkis.Single(Function(p) p.ID = intID)

        db.tabDodatkis.DeleteOnSubmit(r)
        db.SubmitChanges()
    End Sub

    Private Sub btnRaport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRaport.Click
        Dim fmReportZestawienie As New frmReportZestawienie
        With fmReportZestawienie
            .datData = dtpData.Value
            .strTytul = "Zestawienie dodatków mieszkaniowych za " & .datData.ToString("MMMM yyyy")
            .ShowDialog()
        End With
        fmReportZestawienie = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the cash payout list for the picked date before showing it. The staging table is
    ''' emptied, refilled with housing amounts, and only then is the report opened. The energy cash
    ''' button uses the same table, so each button replaces what the other wrote.
    ''' </summary>
    Private Sub btnListaGotowka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListaGotowka.Click
        CzyszczenieListyWyplatGotowkowych()
        WpiszWplatyGotowkoweMieszkaniowy(dtpData.Value)
        Dim fmRaportWyplatyGotowkowe As New frmRaportWyplatyGotowkowe
        With fmRaportWyplatyGotowkowe
            .strTytul = "Lista wypłat gotówkowych dodatku mieszkaniowego za " & dtpData.Value.ToString("MMMM yyyy")
            .ShowDialog()
        End With
        fmRaportWyplatyGotowkowe = Nothing
    End Sub

    ''' <summary>
    ''' Deletes every row of tabWyplatyGotowka with no filter. It uses a plain SqlCommand on the
    ''' configured connection string rather than the LINQ context.
    ''' </summary>
    Private Sub CzyszczenieListyWyplatGotowkowych()
        Dim strSQL As String = "DELETE FROM tabWyplatyGotowka"
        Dim sqlConn As New SqlConnection(My.Settings.TalsaVikConnectionString)
        Dim sqlComm As New SqlCommand(strSQL, sqlConn)
        sqlConn.Open()
        sqlComm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Adds one cash row per decision active on the date, combining the regular and lump-sum
    ''' amounts that are not paid by transfer. For example, 200.00 in cash and 50.00 by transfer
    ''' gives one row of 200.00. If both go by transfer, or both are 0, no row is written. Energy
    ''' amounts are not included.
    ''' </summary>
    Private Sub WpiszWplatyGotowkoweMieszkaniowy(ByVal datData As Date)
        Dim db As New TalsaVikClasses1DataContext
        Dim fldKwotaDodatku As Decimal
        Dim fldKwotaDodatkuRyczalt As Decimal = 0
        Dim q = From rowDodatki In db.tabDodatkis _
                Where rowDodatki.fldDataStart <= datData _
                And rowDodatki.fldDataStop >= datData _
                Select rowDodatki
        For Each d In q
            ' Both amounts are reassigned on every iteration, so a value from a previous decision
            ' never carries over into the next.
            If d.fldDodatekPrzelew = False Then
                fldKwotaDodatku = d.fldKwotaDodatku
            Else
                fldKwotaDodatku = 0
            End If

            If d.fldDodatekRyczaltPrzelew = False Then
                fldKwotaDodatkuRyczalt = d.fldKwotaDodatkuRyczalt
            Else
                fldKwotaDodatkuRyczalt = 0
            End If

            If fldKwotaDodatku > 0 Or fldKwotaDodatkuRyczalt > 0 Then
                DodajWyplateGotowkowo(d.fldIDWnioskodawca, fldKwotaDodatku + fldKwotaDodatkuRyczalt)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Writes one staging row in its own context per call, so each payout is committed separately.
    ''' An error shows a message, and the calling loop continues with the next decision.
    ''' </summary>
    Private Sub DodajWyplateGotowkowo(ByVal intIDWnioskodawca As Integer, ByVal decDodatek As Decimal)
        Dim db As New TalsaVikClasses1DataContext
        Dim r As New tabWyplatyGotowka
        r.fldIDWnioskodawca = intIDWnioskodawca
        r.fldKwotaDodatku = decDodatek

        db.tabWyplatyGotowkas.InsertOnSubmit(r)
        Try
            db.SubmitChanges()
        Catch x As Exception
            MsgBox("Wystąpił błąd przy dodawaniu wyplaty. " & x.Message, MsgBoxStyle.Critical)
        End Try

        db.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same clear, fill, show order as the cash lists, but for the transfer staging
    ''' table. The transfer form also receives the picked date.
    ''' </summary>
    Private Sub btnPrzelewy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrzelewy.Click
        CzyszczeniePrzelewow()
        WpiszPrzelewy(dtpData.Value)
        Dim frPrzelewy As New frmPrzelewy
        With frPrzelewy
            .Text = "Przelewy dodatki mieszkaniowe za " & dtpData.Value.ToString("MMMM yyyy")
            .datData = dtpData.Value
            .ShowDialog()
        End With
        frPrzelewy = Nothing
    End Sub

    ''' <summary>
    ''' Each active decision can produce up to three transfer rows, one for each amount that is
    ''' flagged for transfer and above zero. Each row is addressed to that amount's own account ID.
    ''' A decision with 300.00 by transfer, a 40.00 lump sum in cash and 25.00 energy by transfer
    ''' yields two rows.
    ''' </summary>
    Private Sub WpiszPrzelewy(ByVal datData As Date)
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowDodatki In db.tabDodatkis _
                Where rowDodatki.fldDataStart <= datData _
                And rowDodatki.fldDataStop >= datData _
                Select rowDodatki
        For Each r In q
            If r.fldDodatekPrzelew = True And r.fldKwotaDodatku > 0 Then
                DodajPrzelew(r.fldDodatekIDKonto, r.fldKwotaDodatku)
            End If
            If r.fldDodatekRyczaltPrzelew = True And r.fldKwotaDodatkuRyczalt > 0 Then
                DodajPrzelew(r.fldDodatekRyczaltIDKonto, r.fldKwotaDodatkuRyczalt)
            End If

            If r.fldEnergetycznyPrzelew = True And r.fldKwotaEnergetyczny > 0 Then
                DodajPrzelew(r.fldEnergetycznyIDKonto, r.fldKwotaEnergetyczny)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores the account ID and amount as one row of tabListaPrzelewow. Errors are reported and
    ''' swallowed as in DodajWyplateGotowkowo, so one failed row does not stop the rest.
    ''' </summary>
    Private Sub DodajPrzelew(ByVal intIDPrzelew As Integer, ByVal decKwota As Decimal)
        Dim db As New TalsaVikClasses1DataContext
        Dim r As New tabListaPrzelewow
        r.intIDOdbPrzel = intIDPrzelew
        r.fldKwota = decKwota

        db.tabListaPrzelewows.InsertOnSubmit(r)
        Try
            db.SubmitChanges()
        Catch x As Exception
            MsgBox("Wystąpił błąd przy dodawaniu przelewu. " & x.Message, MsgBoxStyle.Critical)
        End Try

        db.Dispose()
    End Sub

    ''' <summary>
    ''' Empties tabListaPrzelewow entirely, so only one transfer list can be staged at a time.
    ''' </summary>
    Private Sub CzyszczeniePrzelewow()
        Dim strSQL As String = "DELETE FROM tabListaPrzelewow"
        Dim sqlConn As New SqlConnection(My.Settings.TalsaVikConnectionString)
        Dim sqlComm As New SqlCommand(strSQL, sqlConn)
        sqlConn.Open()
        sqlComm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Opens the energy summary report with the picked date and a month-and-year title.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fmReportZestawienie As New frmReportEnergetyczny
        With fmReportZestawienie
            .datData = dtpData.Value
            .strTytul = "Zestawienie dodatków energetycznych za " & .datData.ToString("MMMM yyyy")
            .ShowDialog()
        End With
        fmReportZestawienie = Nothing
    End Sub

    ''' <summary>
    ''' Prints the housing decision for the first selected row, and returns silently when nothing is
    ''' selected. Texts come from My.Settings templates. Each placeholder is replaced by exact,
    ''' case-sensitive match, and a template without a given placeholder passes through that step
    ''' unchanged.
    ''' </summary>
    Private Sub btnDecyzjaMieszkaniowy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecyzjaMieszkaniowy.Click
        If ViewDodatkiListaDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim intID As Integer = ViewDodatkiListaDataGridView.SelectedRows(0).Cells(0).Value
        Dim db As New TalsaVikClasses1DataContext
        Dim r = (From c In db.tabDodatkis _
                Where c.ID = intID _
                Select c).First

        Dim decOrzecz1 As Decimal
        Dim fmReportDecyzjaMieszkaniowy As New frmReportDecyzjaMieszkaniowy
        With fmReportDecyzjaMieszkaniowy
            .intIDDecyzja = intID
            ' The place line is the configured locality followed by the entry date in yyyy-MM-dd
            ' form.
            .strMiejscowosc = My.Settings.Miejscowosc & " " & r.fldDataWpisu.ToString("yyyy-MM-dd")
            .strNumer = "Nr " & r.fldNrDecyzji
            .strOdwolanie = My.Settings.Odwolanie
            ' The total is the regular amount plus the lump sum, for example 300.00 + 45.50 =
            ' 345.50. It fills <kwotacalk> and is passed to naSlowo with the currency suffix for
            ' <slownie>, while the two parts fill their own placeholders.
            decOrzecz1 = r.fldKwotaDodatku + r.fldKwotaDodatkuRyczalt
            .strOrzeczenie1 = My.Settings.OrzeczenieMieszkaniowy
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<kwotacalk>", decOrzecz1.ToString("0.00"))
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<slownie>", naSlowo(decOrzecz1, "zł"))
            ' Period dates use d MMMM yyyy, so month names follow the current culture.
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<okresod>", r.fldDataStart.ToString("d MMMM yyyy"))
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<okresdo>", r.fldDataStop.ToString("d MMMM yyyy"))
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<kwotazarz>", r.fldKwotaDodatku.ToString("0.00"))
            .strOrzeczenie1 = .strOrzeczenie1.Replace("<kwotaryczalt>", r.fldKwotaDodatkuRyczalt.ToString("0.00"))

            .strOtrzymuja1 = "1) Pan(i) " & GetImieNazwisko(r.fldIDWnioskodawca)
            ' The recipient list is numbered to match. When the regular account ID is above 0, its
            ' owner is item 2 and the file copy is item 3; otherwise item 2 is empty and the file
            ' copy becomes item 2. The lump-sum account is not consulted.
            If r.fldDodatekIDKonto > 0 Then
                .strOtrzymuja2 = "2) " & GetKontoWlasciciel(r.fldDodatekIDKonto)
                .strOtrzymuja3 = "3) a/a"
            Else
                .strOtrzymuja2 = ""
                .strOtrzymuja3 = "2) a/a"
            End If

            .strPodstawaprawna = My.Settings.PodstawaPrawna
            Dim intIloscOsob As Integer
            Dim decProcent As Decimal
            intIloscOsob = r.fldIloscOsob
            decProcent = r.fldProcent
            Dim strUzasadnienie As String
            strUzasadnienie = My.Settings.Uzasadnienie
            ' <ilos> gets the person count without decimals. <procent> uses 0.##, so trailing
            ' zeros drop: 12.50 becomes 12.5% and 10 becomes 10%.
            strUzasadnienie = strUzasadnienie.Replace("<ilos>", intIloscOsob.ToString("0"))
            strUzasadnienie = strUzasadnienie.Replace("<procent>", decProcent.ToString("0.##") & "%")
            .strUzasadnienie = strUzasadnienie
            .strPouczenie = My.Settings.Pouczenie
            .strZgoda = My.Settings.Zgoda
            .strKlauzula = My.Settings.Klauzula
            fmReportDecyzjaMieszkaniowy.ShowDialog()
        End With
        fmReportDecyzjaMieszkaniowy = Nothing
    End Sub

    ''' <summary>
    ''' Returns fldNazwa of the transfer recipient with the given ID, or an empty string when there
    ''' is none. Any and First each run their own query.
    ''' </summary>
    Public Function GetKontoWlasciciel(ByVal intID As Integer) As String
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabOdbiorcyPrzelewows _
                Where rowProcent.ID = intID _
                Select rowProcent
        If q.Any Then
            Return q.First.fldNazwa
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Returns first name and surname joined by a space, or an empty string for an unknown ID.
    ''' First is evaluated once per field, so the record is queried again for each.
    ''' </summary>
    Public Function GetImieNazwisko(ByVal intID As Integer) As String
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabWnioskodawcies _
                Where rowProcent.ID = intID _
                Select rowProcent
        If q.Any Then
            Return q.First.fldImie & " " & q.First.fldNazwisko
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Returns fldStawka of a bracket whose inclusive fldIlOsobOd to fldIlOsobDo range contains the
    ''' person count, or 0 when none does. With brackets 1–1 and 2–3, a count of 2 picks the second.
    ''' There is no ordering, so if ranges overlap, the database decides which bracket First
    ''' returns.
    ''' </summary>
    Public Function GetProcent(ByVal intIlOsob As Integer) As Decimal
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabStawkiMieszkaniowies _
                Where rowProcent.fldIlOsobOd <= intIlOsob _
                And rowProcent.fldIlOsobDo >= intIlOsob _
                Select rowProcent
        If q.Any Then
            Return q.First.fldStawka
        End If
        Return 0.0
    End Function

    ''' <summary>
    ''' Prints the energy decision for the first selected row, but only when its energy amount is
    ''' above zero; otherwise the user gets a message and no report opens. The decision sentence and
    ''' the opening of the justification are built here, with only the trailing justification and
    ''' the instructions taken from settings.
    ''' </summary>
    Private Sub btnDecyzjaEnergetyczny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecyzjaEnergetyczny.Click
        If ViewDodatkiListaDataGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim intID As Integer = ViewDodatkiListaDataGridView.SelectedRows(0).Cells(0).Value
        Dim db As New TalsaVikClasses1DataContext
        Dim r = (From c In db.tabDodatkis _
                Where c.ID = intID _
                Select c).First
        If r.fldKwotaEnergetyczny > 0 Then
            Dim fmReportDecyzjaEnergetyczny As New frmRaportDecyzjaEnergetyczny
            With fmReportDecyzjaEnergetyczny
                .intIDDecyzja = intID
                .strMiejscowosc = My.Settings.Miejscowosc & " " & r.fldDataWpisu.ToString("yyyy-MM-dd")
                .strUlica = GetUlica(r.fldIDLokalizacja)
                .strKod = My.Settings.Kod
                .strPodstawaPrawna = My.Settings.PodstawaEnergetyczny
                ' The amount uses 0.00 and the period dates use d MMMM yyyy, matching the housing
                ' decision.
                .strPostanowienie = "przyznać dodatek energetyczny w okresie od dnia " & r.fldDataStart.ToString("d MMMM yyyy") & " do dnia " & r.fldDataStop.ToString("d MMMM yyyy") & " w wysokości " & r.fldKwotaEnergetyczny.ToString("0.00") & " zł/miesiąc"
                .strUzasadnienie = "Wysokość dodatku energetycznego przyjęto odpowiednio dla gospodarstwa składającego się z " & r.fldIloscOsob.ToString("0") & " osób. " & My.Settings.EnergetycznyUzasadnienie
                .strPouczenie = My.Settings.PouczenieEnergetyczny
                .ShowDialog()
            End With
            fmReportDecyzjaEnergetyczny = Nothing
        Else
            MsgBox("Decyzja nie zawiera dodatku energetycznego.", vbCritical + vbOKOnly, "QUARITRO Dodatki")
        End If
    End Sub

    ''' <summary>
    ''' Builds a one-line address for a location: the street if set, otherwise the locality, then
    ''' the house number and, when present, a slash and the flat number. Street S, house 5 and no
    ''' flat give S 5; no street, locality L, house 12 and flat 3 give L 12/3. In VB a Nothing
    ''' string compares equal to an empty one, so null street or flat fields take the empty
    ''' branches. An unknown ID returns an empty string.
    ''' </summary>
    Public Function GetUlica(ByVal intID As Integer) As String
        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabLokalizacjes _
                Where rowProcent.ID = intID _
                Select rowProcent
        If q.Any Then
            Dim strResult As String = ""
            If q.First.fldUlica <> "" Then
                If q.First.fldNrMieszk <> "" Then
                    strResult = q.First.fldUlica & " " & q.First.fldNrDom & "/" & q.First.fldNrMieszk
                Else
                    strResult = q.First.fldUlica & " " & q.First.fldNrDom
                End If

            Else
                If q.First.fldNrMieszk <> "" Then
                    strResult = q.First.fldMiejscowosc & " " & q.First.fldNrDom & "/" & q.First.fldNrMieszk
                Else
                    strResult = q.First.fldMiejscowosc & " " & q.First.fldNrDom
                End If
            End If

            Return strResult
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Clears the shared cash staging table and refills it with energy amounts only. It then shows
    ''' the same report form as the housing cash list, under a different title.
    ''' </summary>
    Private Sub btnListaGotowkaEnergetyczny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListaGotowkaEnergetyczny.Click
        CzyszczenieListyWyplatGotowkowych()
        WpiszWplatyGotowkoweEnergetyczny(dtpData.Value)
        Dim fmRaportWyplatyGotowkowe As New frmRaportWyplatyGotowkowe
        With fmRaportWyplatyGotowkowe
            .strTytul = "Lista wypłat gotówkowych dodatku energetycznego za okres " & dtpData.Value.ToString("MMMM yyyy")
            .ShowDialog()
        End With
        fmRaportWyplatyGotowkowe = Nothing
    End Sub

    ''' <summary>
    ''' Writes one cash row per active decision whose energy amount is not paid by transfer and is
    ''' above zero. Housing amounts are not added, so the list holds energy payouts only.
    ''' </summary>
    Private Sub WpiszWplatyGotowkoweEnergetyczny(ByVal datData As Date)
        Dim db As New TalsaVikClasses1DataContext
        Dim decKwotaEnerg As Decimal
        Dim q = From rowDodatki In db.tabDodatkis _
                Where rowDodatki.fldDataStart <= datData _
                And rowDodatki.fldDataStop >= datData _
                Select rowDodatki
        For Each d In q
            If d.fldEnergetycznyPrzelew = False Then
                decKwotaEnerg = d.fldKwotaEnergetyczny
                If decKwotaEnerg > 0 Then
                    DodajWyplateGotowkowo(d.fldIDWnioskodawca, decKwotaEnerg)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Edit and delete are enabled only while a row is selected, which keeps their SelectedRows(0)
    ''' reads from running on an empty selection. The decision-print buttons rely on their own
    ''' checks instead.
    ''' </summary>
    Private Sub ViewDodatkiListaDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewDodatkiListaDataGridView.SelectionChanged
        If ViewDodatkiListaDataGridView.SelectedRows.Count > 0 Then
            btnPopraw.Enabled = True
            btnUsun.Enabled = True
        Else
            btnPopraw.Enabled = False
            btnUsun.Enabled = False
        End If
    End Sub
End Class
