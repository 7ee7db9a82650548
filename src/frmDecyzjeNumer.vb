''' <summary>
''' Collects a document number for a caller-set format and year and previews the formatted result.
''' The caller fills intNumer, strFormat and intRok before showing the form, then reads booOK,
''' intNumer and strNumer after it closes. Every edit rebuilds the preview, and OK stays enabled
''' only while that succeeds.
''' </summary>
Public Class frmDecyzjeNumer

    Public booOK As Boolean
    Public intNumer As Integer
    Public strFormat As String
    Public intRok As Integer
    Public strNumer As String

    Private Sub btnAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnuluj.Click

        booOK = False
        ' Closing a dialog does not dispose it, so the caller can read booOK afterwards.
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        booOK = True
        ' OK is enabled only after this same conversion succeeded in TextChanged; CInt rounds half
        ' to even, so "12.5" gives 12.
        intNumer = CInt(CDec(txtNumer.Text))
        strNumer = labPrzyklad.Text
        Me.Close()

    End Sub

    Private Sub frmDecyzjeNumer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting Text raises TextChanged, which builds the first preview and sets OK's enabled
        ' state.
        txtNumer.Text = intNumer.ToString()

    End Sub

    Private Sub txtNumer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumer.TextChanged

        If txtNumer.Text <> "" Then
            On Error GoTo HandleError

            labPrzyklad.Text = Main.MakeNumer(strFormat, CInt(CDec(txtNumer.Text)), intRok)
            btnOK.Enabled = True

            On Error GoTo 0
        Else
            labPrzyklad.Text = ""
            btnOK.Enabled = False

        End If

        Exit Sub

' Any failed conversion or MakeNumer call lands here, clearing the preview so nothing invalid can
' be accepted.
HandleError:
        labPrzyklad.Text = ""
        btnOK.Enabled = False

    End Sub

End Class
