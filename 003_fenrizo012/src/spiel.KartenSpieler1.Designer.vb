Partial Class spiel
    Inherits System.Windows.Forms.Form

    Friend WithEvents zop1k9 As System.Windows.Forms.Label
    Friend WithEvents zrp1k9 As System.Windows.Forms.Label
    Friend WithEvents zlp1k9 As System.Windows.Forms.Label
    Friend WithEvents p1m9 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m9 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k8 As System.Windows.Forms.Panel
    Friend WithEvents zup1k8 As System.Windows.Forms.Label
    Friend WithEvents zop1k8 As System.Windows.Forms.Label
    Friend WithEvents zrp1k8 As System.Windows.Forms.Label
    Friend WithEvents zlp1k8 As System.Windows.Forms.Label
    Friend WithEvents p1m8 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m8 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k7 As System.Windows.Forms.Panel
    Friend WithEvents zup1k7 As System.Windows.Forms.Label
    Friend WithEvents zop1k7 As System.Windows.Forms.Label
    Friend WithEvents zrp1k7 As System.Windows.Forms.Label
    Friend WithEvents zlp1k7 As System.Windows.Forms.Label
    Friend WithEvents p1m7 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m7 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k6 As System.Windows.Forms.Panel
    Friend WithEvents zup1k6 As System.Windows.Forms.Label
    Friend WithEvents zop1k6 As System.Windows.Forms.Label
    Friend WithEvents zrp1k6 As System.Windows.Forms.Label
    Friend WithEvents zlp1k6 As System.Windows.Forms.Label
    Friend WithEvents p1m6 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m6 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k4 As System.Windows.Forms.Panel
    Friend WithEvents zup1k4 As System.Windows.Forms.Label
    Friend WithEvents zop1k4 As System.Windows.Forms.Label
    Friend WithEvents zrp1k4 As System.Windows.Forms.Label
    Friend WithEvents zlp1k4 As System.Windows.Forms.Label
    Friend WithEvents p1m4 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m4 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k5 As System.Windows.Forms.Panel
    Friend WithEvents zup1k5 As System.Windows.Forms.Label
    Friend WithEvents zop1k5 As System.Windows.Forms.Label
    Friend WithEvents zrp1k5 As System.Windows.Forms.Label
    Friend WithEvents zlp1k5 As System.Windows.Forms.Label
    Friend WithEvents p1m5 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m5 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k3 As System.Windows.Forms.Panel
    Friend WithEvents zup1k3 As System.Windows.Forms.Label
    Friend WithEvents zop1k3 As System.Windows.Forms.Label
    Friend WithEvents zrp1k3 As System.Windows.Forms.Label
    Friend WithEvents zlp1k3 As System.Windows.Forms.Label
    Friend WithEvents p1m3 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents p2k10 As System.Windows.Forms.Panel
    Friend WithEvents zup2k10 As System.Windows.Forms.Label
    Friend WithEvents zop2k10 As System.Windows.Forms.Label
    Friend WithEvents zrp2k10 As System.Windows.Forms.Label

End Class
