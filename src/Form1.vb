''' <summary>
''' Derives the second row's missing first value from the first row's ratio of step sizes, and the
''' clear button empties all six boxes.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub interpoluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles interpoluj.Click
        If Not (IsNumeric(txtp1h1.Text) And IsNumeric(txtp1h2.Text) And IsNumeric(txtp1h0.Text) And IsNumeric(txtp2h1.Text) And IsNumeric(txtp2h2.Text)) Then MsgBox("Je nutné vložit čísla") : Exit Sub
        Dim h1p1, h2p1, h0p1, h1p2, h2p2 As Double
        h0p1 = txtp1h0.Text
        h1p1 = txtp1h1.Text
        h2p1 = txtp1h2.Text

        h1p2 = txtp2h1.Text
        h2p2 = txtp2h2.Text

        ' Example: first row 0, 10, 30 gives ratio 20/10 = 2, and second row 5, 9 then gives 5 -
        ' 4/2 = 3.
        txtp2h0.Text = h1p2 - (h2p2 - h1p2) / ((h2p1 - h1p1) / (h1p1 - h0p1))

        ' Writes the parsed numbers back, so the inputs show in normalized form.
        txtp1h0.Text = h0p1
        txtp1h1.Text = h1p1
        txtp1h2.Text = h2p1

        txtp2h1.Text = h1p2
        txtp2h2.Text = h2p2
    End Sub

    Private Sub nuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nuluj.Click
        txtp2h0.Text = ""
        txtp1h0.Text = ""
        txtp1h1.Text = ""
        txtp1h2.Text = ""

        txtp2h1.Text = ""
        txtp2h2.Text = ""
    End Sub

End Class
