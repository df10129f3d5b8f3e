Public Class Form2

    Dim f As Integer

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, labenum.Click, lablh1.Click, labelh2.Click, lablem.Click
    End Sub

    ''' <summary>
    ''' Handles both buttons, so code added here must check sender to tell next from exit.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        f = 0
    End Sub
End Class
