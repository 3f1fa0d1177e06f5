Partial Class spiel
    Inherits System.Windows.Forms.Form

    Friend WithEvents zlp2k10 As System.Windows.Forms.Label
    Friend WithEvents p2m10 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m10 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k9 As System.Windows.Forms.Panel
    Friend WithEvents zup2k9 As System.Windows.Forms.Label
    Friend WithEvents zop2k9 As System.Windows.Forms.Label
    Friend WithEvents zrp2k9 As System.Windows.Forms.Label
    Friend WithEvents zlp2k9 As System.Windows.Forms.Label
    Friend WithEvents p2m9 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m9 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k8 As System.Windows.Forms.Panel
    Friend WithEvents zup2k8 As System.Windows.Forms.Label
    Friend WithEvents zop2k8 As System.Windows.Forms.Label
    Friend WithEvents zrp2k8 As System.Windows.Forms.Label
    Friend WithEvents zlp2k8 As System.Windows.Forms.Label
    Friend WithEvents p2m8 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m8 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k7 As System.Windows.Forms.Panel
    Friend WithEvents zup2k7 As System.Windows.Forms.Label
    Friend WithEvents zop2k7 As System.Windows.Forms.Label
    Friend WithEvents zrp2k7 As System.Windows.Forms.Label
    Friend WithEvents zlp2k7 As System.Windows.Forms.Label
    Friend WithEvents p2m7 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m7 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k6 As System.Windows.Forms.Panel
    Friend WithEvents zup2k6 As System.Windows.Forms.Label
    Friend WithEvents zop2k6 As System.Windows.Forms.Label
    Friend WithEvents zrp2k6 As System.Windows.Forms.Label
    Friend WithEvents zlp2k6 As System.Windows.Forms.Label
    Friend WithEvents p2m6 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m6 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k4 As System.Windows.Forms.Panel
    Friend WithEvents zup2k4 As System.Windows.Forms.Label
    Friend WithEvents zop2k4 As System.Windows.Forms.Label
    Friend WithEvents zrp2k4 As System.Windows.Forms.Label
    Friend WithEvents zlp2k4 As System.Windows.Forms.Label
    Friend WithEvents p2m4 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m4 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k5 As System.Windows.Forms.Panel
    Friend WithEvents zup2k5 As System.Windows.Forms.Label
    Friend WithEvents zop2k5 As System.Windows.Forms.Label
    Friend WithEvents zrp2k5 As System.Windows.Forms.Label
    Friend WithEvents zlp2k5 As System.Windows.Forms.Label
    Friend WithEvents p2m5 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m5 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k3 As System.Windows.Forms.Panel
    Friend WithEvents zup2k3 As System.Windows.Forms.Label
    Friend WithEvents zop2k3 As System.Windows.Forms.Label
    Friend WithEvents zrp2k3 As System.Windows.Forms.Label
    Friend WithEvents zlp2k3 As System.Windows.Forms.Label
    Friend WithEvents p2m3 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m3 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k2 As System.Windows.Forms.Panel

End Class
