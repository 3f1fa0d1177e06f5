''' <summary>
''' Main form: Label3 holds the CZ balance that Shop reads and rewrites, and pms1 is set when the
''' game is bought in the Shop.
''' </summary>
Public Class Form1

    Public pms1 As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Controls.Add(New Shop With {.Location = New Point(0, 40)})
        Button1.Enabled = False
    End Sub

End Class
