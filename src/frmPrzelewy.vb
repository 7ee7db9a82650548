''' <summary>
''' Loads the transfer view into the dataset and shows its total, then on export writes one quoted,
''' comma-separated line per transfer to a user-chosen text file. Each line combines the row's
''' account, name and address with the sender details from settings; the caller must set datData
''' first, as it supplies each line's date and month-year.
''' </summary>
Public Class frmPrzelewy
    Public datData As Date
    Private Sub frmPrzelewy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ViewPrzelewyTableAdapter.Fill(Me.TalsaVikDataSet.ViewPrzelewy)

        Dim suma As Decimal
        suma = TalsaVikDataSet.ViewPrzelewy.Select(Function(p) p.fldSumaPrzelewow).Sum
        ' Spaces in the format are literal gaps, so an empty view shows "0.00".
        txtSuma.Text = suma.ToString("# ### ##0.00")

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

        Dim db As New TalsaVikClasses1DataContext

        Dim fileLine As String = ""
        Dim suma As Integer
        Dim SaveFileDialog1 As New SaveFileDialog

        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        SaveFileDialog1.FileName = Me.Text

        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.Select()
            Dim path As String = SaveFileDialog1.FileName
            ' Queries the database through a new data context, so the export reads current rows
            ' rather than the loaded dataset.
            Dim records = From rowDodatki In db.ViewPrzelewies
            Using sw As New System.IO.StreamWriter(path)
                For Each record In records
                    ' Amounts go out in hundredths, e.g. 12.34 becomes 1234.
                    suma = Convert.ToInt32(100 * record.fldSumaPrzelewow)

                    fileLine = "110," & datData.ToString("yyyyMMdd") & "," & suma & _
                        ",0,0,""" & My.Settings.NrKonta & """,""" & record.fldKonto & """,""" & _
                        My.Settings.Adres & "|" & My.Settings.Adres1 & "|" & My.Settings.Adres2 & _
                        "|"",""" & record.fldNazwa & "|" & record.fldAdres & "|" & record.fldAdres1 & record.fldAdres2 & "|"",""" & _
                        Mid(My.Settings.NrKonta, 3, 8) & """,""" & Mid(record.fldKonto, 3, 8) & """,""Dodatek mieszkaniowy " & Month(datData) & "-" & Year(datData) & "|||"","""","""",""51"","""""
                    sw.WriteLine(fileLine)
                Next


            End Using
        End If


    End Sub
End Class
