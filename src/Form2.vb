''' <summary>
''' Shows the theory test result. On load it reads Form1's wrong and correct answer counts to choose
''' a fail or pass message, and closing this window also closes Form1.
''' </summary>
Public Class Form2

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Form1.Close()

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The test fails if there are more than 4 wrong answers or fewer than 22 correct ones. For
        ' example, 23 correct with 5 wrong still fails.
        If Form1.gresite > 4 Or Form1.corecte < 22 Then

            Me.Label1.Text = "Testul a luat sfarsit. Ati fost declarat RESPINS la examenul de teorie."

        ElseIf Form1.corecte > 21 Then

            Me.Label1.Text = "Testul a luat sfarsit. Ati fost declarat ADMIS la examenul de teorie."


        End If


    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click

        Me.Close()

    End Sub

End Class
