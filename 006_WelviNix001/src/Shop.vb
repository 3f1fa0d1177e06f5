''' <summary>
''' Lets the player spend a balance stored as text in Form1.Label3: five picture items cost 5 each
''' and one flag purchase costs 30. Each handler compares and subtracts on the label text directly,
''' relying on Visual Basic's implicit string-to-number conversion, so Label3 must hold a number. A
''' bought item's button is disabled and relabelled "Gekauft", so it cannot charge twice. Focus
''' returns to Button8 after every click.
''' </summary>
Public Class Shop

    ''' <summary>
    ''' Every item starts behind the same placeholder image; a purchase swaps in that item's own
    ''' picture.
    ''' </summary>
    Private Sub Shop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox8.BackgroundImage = My.Resources.pic
        PictureBox9.BackgroundImage = My.Resources.pic
        PictureBox10.BackgroundImage = My.Resources.pic
        PictureBox11.BackgroundImage = My.Resources.pic
        PictureBox12.BackgroundImage = My.Resources.pic
        Button8.Select()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A balance of "7" converts to 7, passes, and leaves "2"; below 5 nothing changes. A
        ' non-numeric text throws here.
        If Form1.Label3.Text >= 5 Then
            PictureBox8.BackgroundImage = My.Resources.exo11
            Button2.Enabled = False
            Button2.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 5
        End If
        ' This runs whether or not the purchase succeeded, so focus leaves the clicked button
        ' either way.
        Button8.Select()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Form1.Label3.Text >= 5 Then
            PictureBox9.BackgroundImage = My.Resources.di1
            Button3.Enabled = False
            Button3.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 5
        End If
        Button8.Select()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Form1.Label3.Text >= 5 Then
            PictureBox10.BackgroundImage = My.Resources.borg1
            Button4.Enabled = False
            Button4.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 5
        End If
        Button8.Select()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Form1.Label3.Text >= 5 Then
            PictureBox11.BackgroundImage = My.Resources.rob2
            Button5.Enabled = False
            Button5.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 5
        End If
        Button8.Select()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Form1.Label3.Text >= 5 Then
            PictureBox12.BackgroundImage = My.Resources.sub1
            Button6.Enabled = False
            Button6.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 5
        End If
        Button8.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Form1.Label3.Text >= 30 Then
            Button1.Enabled = False
            Button1.Text = "Gekauft"
            Form1.Label3.Text = Form1.Label3.Text - 30
            ' No picture changes for this purchase; its only effect beyond the charge is this
            ' flag, which Form1 reads elsewhere.
            Form1.pms1 = True
        End If
        Button8.Select()
    End Sub

End Class
