Public Class Main_form

    ' The questionnaire chosen here; Form1 asks the database for its questions.
    Public nr_chest As Integer

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        nr_chest = NumericUpDown1.Value
        Form1.Show()
        Me.Hide()

    End Sub

End Class
