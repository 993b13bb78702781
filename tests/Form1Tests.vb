''' <summary>
''' xUnit tests that drive the form through its buttons and then read the text boxes. Start exposes
''' the protected startup hook, so the test gets the main form without running the application.
''' ShowFilledForm shows a form with its inputs filled, and each test clicks a button and checks the
''' output. The refusal test uses a timer to close the modal message box that the click opens.
''' </summary>
Public Class Form1Tests

    Private Class Start
        Inherits Global.interpolace.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm sets MainForm, and this wrapper returns it without starting the message
        ''' loop.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensForm1()
        Dim form = New Start().CreateMainForm()
        Assert.IsType(Of Global.interpolace.Form1)(form)
        Assert.Equal("Lineární interpolace (i extrapolace)", form.Text)
        Assert.NotNull(form.Icon)
    End Sub

    ' Bounds 0 (or the given first bound) and 10, point 5, values 100 and 200.
    Private Shared Function ShowFilledForm(firstBound As String) As Global.interpolace.Form1
        Dim form As New Global.interpolace.Form1()
        ' PerformClick raises Click only on a button that can be selected, so the form has to be
        ' visible.
        form.Show()
        form.txtp1h1.Text = firstBound
        form.txtp1h2.Text = "10"
        form.txtp1h0.Text = "5"
        form.txtp2h1.Text = "100"
        form.txtp2h2.Text = "200"
        Return form
    End Function

    <Fact>
    Public Sub InterpolujComputesValueAtPoint()
        Using form = ShowFilledForm("0")
            form.interpoluj.PerformClick()
            ' Point 5 lies halfway between bounds 0 and 10, so 100 + (200 − 100) × 5 / 10 = 150.
            Assert.Equal("150", form.txtp2h0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InterpolujRefusesNonNumbers()
        Using form = ShowFilledForm("abc")
            Dim shown As String = Nothing
            ' The box is modal, so PerformClick returns only after it closes, and the timer ticks
            ' inside the box's own message loop.
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        For Each open As Form In Application.OpenForms
                            If open IsNot form Then
                                ' The message box draws its text itself: find it among the box's fields.
                                shown = open.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                                    Select(Function(field) TryCast(field.GetValue(open), String)).FirstOrDefault(Function(text) text = "Je nutné vložit čísla")
                                open.Close()
                                ' Stopping here makes the handler close only one box.
                                timer.Stop()
                                Exit For
                            End If
                        Next
                    End Sub
                timer.Start()
                form.interpoluj.PerformClick()
            End Using
            Assert.Equal("Je nutné vložit čísla", shown)
            Assert.Equal("", form.txtp2h0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NulujEmptiesAllFields()
        Using form = ShowFilledForm("0")
            form.txtp2h0.Text = "150"
            form.nuluj.PerformClick()
            For Each box In {form.txtp1h1, form.txtp1h0, form.txtp1h2, form.txtp2h1, form.txtp2h0, form.txtp2h2}
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub
End Class
