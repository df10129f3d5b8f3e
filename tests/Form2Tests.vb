Imports System.Windows.Forms
Imports Xunit

Public Class Form2Tests

    ' Clicks "next employee" while a timer types answer into the InputBox it opens and presses OK.
    Private Shared Function NextEmployee(form As Form, answer As String) As String()
        ' The timer has to start before the click, because PerformClick does not return until the
        ' modal dialog closes; Tick still fires inside the dialog's message loop.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   ' The newest open form is taken to be the dialog that the click
                                   ' just opened.
                                   Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   dialog.Controls.OfType(Of TextBox)().First().Text = answer
                                   dialog.AcceptButton.PerformClick()
                               End Sub
        timer.Start()
        CType(form.Controls("Button1"), Button).PerformClick()
        timer.Dispose()
        ' These labels are read only after the dialog has closed and Button1's handler has
        ' finished.
        Return {"labenum", "lablh1", "labelh2", "lablem"}.Select(Function(name) form.Controls(name).Text).ToArray()
    End Function

    <Fact>
    Public Sub NextEmployeeNumbersEachAndShowsRaisedSalary()
        Using form As New WindowsApplication2.Form2()
            form.Show()
            ' An entry of 2500000 shows 2750000 and a difference of 250000, a 10% raise, and the
            ' first employee is numbered 1.
            Assert.Equal({"1", "2500000", "2750000", "250000"}, NextEmployee(form, "2500000"))
            Assert.Equal({"2", "1200000", "1320000", "120000"}, NextEmployee(form, "1200000"))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyEntryChangesNothing()
        Using form As New WindowsApplication2.Form2()
            form.Show()
            ' An empty entry keeps the placeholders and does not advance the counter, so the next
            ' valid entry still gets number 1.
            Assert.Equal({"----", "----", "----", "----"}, NextEmployee(form, ""))
            Assert.Equal("1", NextEmployee(form, "1200000")(0))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesForm()
        Dim form As New WindowsApplication2.Form2()
        form.Show()
        ' Closing a form shown with Show disposes it, and the assertion relies on that.
        CType(form.Controls("Button2"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
