''' <summary>
''' Numbers employees one by one, prompting for each salary and showing it with its fixed-percent
''' raise and the raised total; the count is a field reset to zero on load.
''' </summary>
Public Class Form2

    Dim employeeNumber As Integer
    Const raisePercent As Integer = 10

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, labenum.Click, lablh1.Click, labelh2.Click, lablem.Click
    End Sub

    ''' <summary>
    ''' Handles both buttons; sender tells next employee from exit.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
        If sender Is Button2 Then
            Close()
            Return
        End If
        Dim salary As Decimal
        ' Cancelled or non-numeric input returns before the counter advances.
        If Not Decimal.TryParse(InputBox("حقوق فعلی کارمند بعدی را وارد کنید"), salary) Then Return
        employeeNumber += 1
        labenum.Text = employeeNumber
        lablh1.Text = salary
        ' Example: 2500 * 10 / 100 gives a raise of 250 and a total of 2750.
        Dim raise As Decimal = salary * raisePercent / 100
        labelh2.Text = salary + raise
        lablem.Text = raise
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        employeeNumber = 0
    End Sub
End Class
