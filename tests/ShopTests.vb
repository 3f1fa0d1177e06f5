' Checks purchases in the Shop control that Form1 adds when its first button is pressed, with the
' balance read from Form1.Label3. Results follow from a starting balance of 50: the picture costs
' 5 and leaves 45, the game costs 30, leaves 20 and sets pms1.
Imports WelviNix._0._0._1

''' <summary>
''' 006_WelviNix001: the Shop opened from Form1 buys with the CZ balance in Form1.Label3.
''' </summary>
Public Class ShopTests
    Implements IDisposable

    Private ReadOnly hauptform As Form1 = WelviNix._0._0._1.My.MyProject.Forms.Form1
    Private ReadOnly laden As Shop

    Public Sub New()
        hauptform.Show()
        hauptform.Button1.PerformClick()
        ' Form1's button adds exactly one Shop and disables itself, so Single finds that one.
        laden = hauptform.Controls.OfType(Of Shop)().Single()
    End Sub

    <Fact>
    Public Sub BildKaufenKostetFuenfUndZeigtDasBild()
        Dim platzhalter = laden.PictureBox8.BackgroundImage
        laden.Button2.PerformClick()
        Assert.Equal("45", hauptform.Label3.Text)
        Assert.NotSame(platzhalter, laden.PictureBox8.BackgroundImage)
        Assert.Equal("Gekauft", laden.Button2.Text)
        Assert.False(laden.Button2.Enabled)
    End Sub

    <Fact>
    Public Sub SpielKaufenKostetDreissigUndSetztPms1()
        laden.Button1.PerformClick()
        Assert.Equal("20", hauptform.Label3.Text)
        Assert.True(hauptform.pms1)
    End Sub

    <Fact>
    Public Sub ZuWenigGuthabenKauftNichts()
        ' A balance of 4 is below the 5 price, so the purchase is refused and the button keeps its
        ' label and stays enabled.
        hauptform.Label3.Text = "4"
        laden.Button3.PerformClick()
        Assert.Equal("4", hauptform.Label3.Text)
        Assert.True(laden.Button3.Enabled)
        Assert.Equal("Kaufen 5CZ", laden.Button3.Text)
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        hauptform.Close()
    End Sub

End Class
