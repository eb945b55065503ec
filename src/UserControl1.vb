''' <summary>
''' Size stays 611 by 415, since the designer sets minimum and maximum to it.
''' </summary>
Public Class UserControl1

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label05_t1_title_over_Click(sender As Object, e As EventArgs) Handles Label05_t1_title_over.Click

    End Sub

    Private Sub UserControl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
