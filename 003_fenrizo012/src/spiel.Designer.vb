Partial Class spiel
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.p1k10 = New System.Windows.Forms.Panel
        Me.zup1k10 = New System.Windows.Forms.Label
        Me.zop1k10 = New System.Windows.Forms.Label
        Me.zrp1k10 = New System.Windows.Forms.Label
        Me.zlp1k10 = New System.Windows.Forms.Label
        Me.p1m10 = New System.Windows.Forms.PictureBox
        Me.pp1m10 = New System.Windows.Forms.PictureBox
        Me.p1k9 = New System.Windows.Forms.Panel
        Me.zup1k9 = New System.Windows.Forms.Label
        Me.zop1k9 = New System.Windows.Forms.Label
        Me.zrp1k9 = New System.Windows.Forms.Label
        Me.zlp1k9 = New System.Windows.Forms.Label
        Me.p1m9 = New System.Windows.Forms.PictureBox
        Me.pp1m9 = New System.Windows.Forms.PictureBox
        Me.p1k8 = New System.Windows.Forms.Panel
        Me.zup1k8 = New System.Windows.Forms.Label
        Me.zop1k8 = New System.Windows.Forms.Label
        Me.zrp1k8 = New System.Windows.Forms.Label
        Me.zlp1k8 = New System.Windows.Forms.Label
        Me.p1m8 = New System.Windows.Forms.PictureBox
        Me.pp1m8 = New System.Windows.Forms.PictureBox
        Me.p1k7 = New System.Windows.Forms.Panel
        Me.zup1k7 = New System.Windows.Forms.Label
        Me.zop1k7 = New System.Windows.Forms.Label
        Me.zrp1k7 = New System.Windows.Forms.Label
        Me.zlp1k7 = New System.Windows.Forms.Label
        Me.p1m7 = New System.Windows.Forms.PictureBox
        Me.pp1m7 = New System.Windows.Forms.PictureBox
        Me.p1k6 = New System.Windows.Forms.Panel
        Me.zup1k6 = New System.Windows.Forms.Label
        Me.zop1k6 = New System.Windows.Forms.Label
        Me.zrp1k6 = New System.Windows.Forms.Label
        Me.zlp1k6 = New System.Windows.Forms.Label
        Me.p1m6 = New System.Windows.Forms.PictureBox
        Me.pp1m6 = New System.Windows.Forms.PictureBox
        Me.p1k4 = New System.Windows.Forms.Panel
        Me.zup1k4 = New System.Windows.Forms.Label
        Me.zop1k4 = New System.Windows.Forms.Label
        Me.zrp1k4 = New System.Windows.Forms.Label
        Me.zlp1k4 = New System.Windows.Forms.Label
        Me.p1m4 = New System.Windows.Forms.PictureBox
        Me.pp1m4 = New System.Windows.Forms.PictureBox
        Me.p1k5 = New System.Windows.Forms.Panel
        Me.zup1k5 = New System.Windows.Forms.Label
        Me.zop1k5 = New System.Windows.Forms.Label
        Me.zrp1k5 = New System.Windows.Forms.Label
        Me.zlp1k5 = New System.Windows.Forms.Label
        Me.p1m5 = New System.Windows.Forms.PictureBox
        Me.pp1m5 = New System.Windows.Forms.PictureBox
        Me.p1k3 = New System.Windows.Forms.Panel
        Me.zup1k3 = New System.Windows.Forms.Label
        Me.zop1k3 = New System.Windows.Forms.Label
        Me.zrp1k3 = New System.Windows.Forms.Label
        Me.zlp1k3 = New System.Windows.Forms.Label
        Me.p1m3 = New System.Windows.Forms.PictureBox
        Me.pp1m3 = New System.Windows.Forms.PictureBox
        Me.p1k2 = New System.Windows.Forms.Panel
        Me.zup1k2 = New System.Windows.Forms.Label
        Me.zop1k2 = New System.Windows.Forms.Label
        Me.zrp1k2 = New System.Windows.Forms.Label
        Me.zlp1k2 = New System.Windows.Forms.Label
        Me.p1m2 = New System.Windows.Forms.PictureBox
        Me.pp1m2 = New System.Windows.Forms.PictureBox
        Me.p1k1 = New System.Windows.Forms.Panel
        Me.zup1k1 = New System.Windows.Forms.Label
        Me.zop1k1 = New System.Windows.Forms.Label
        Me.zrp1k1 = New System.Windows.Forms.Label
        Me.zlp1k1 = New System.Windows.Forms.Label
        Me.p1m1 = New System.Windows.Forms.PictureBox
        Me.pp1m1 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.x2y1pp = New System.Windows.Forms.Panel
        Me.x2y1pico = New System.Windows.Forms.PictureBox
        Me.x2y1picu = New System.Windows.Forms.PictureBox
        Me.x5y4pp = New System.Windows.Forms.Panel
        Me.x5y4pico = New System.Windows.Forms.PictureBox
        Me.x5y4picu = New System.Windows.Forms.PictureBox
        Me.x5y3pp = New System.Windows.Forms.Panel
        Me.x5y3pico = New System.Windows.Forms.PictureBox
        Me.x5y3picu = New System.Windows.Forms.PictureBox
        Me.x4y4pp = New System.Windows.Forms.Panel
        Me.x4y4pico = New System.Windows.Forms.PictureBox
        Me.x4y4picu = New System.Windows.Forms.PictureBox
        Me.x5y2pp = New System.Windows.Forms.Panel
        Me.x5y2pico = New System.Windows.Forms.PictureBox
        Me.x5y2picu = New System.Windows.Forms.PictureBox
        Me.x3y4pp = New System.Windows.Forms.Panel
        Me.x3y4pico = New System.Windows.Forms.PictureBox
        Me.x3y4picu = New System.Windows.Forms.PictureBox
        Me.x4y3pp = New System.Windows.Forms.Panel
        Me.x4y3pico = New System.Windows.Forms.PictureBox
        Me.x4y3picu = New System.Windows.Forms.PictureBox
        Me.x2y4pp = New System.Windows.Forms.Panel
        Me.x2y4pico = New System.Windows.Forms.PictureBox
        Me.x2y4picu = New System.Windows.Forms.PictureBox
        Me.x4y2pp = New System.Windows.Forms.Panel
        Me.x4y2pico = New System.Windows.Forms.PictureBox
        Me.x4y2picu = New System.Windows.Forms.PictureBox
        Me.x1y4pp = New System.Windows.Forms.Panel
        Me.x1y4pico = New System.Windows.Forms.PictureBox
        Me.x1y4picu = New System.Windows.Forms.PictureBox
        Me.x3y3pp = New System.Windows.Forms.Panel
        Me.x3y3pico = New System.Windows.Forms.PictureBox
        Me.x3y3picu = New System.Windows.Forms.PictureBox
        Me.x3y2pp = New System.Windows.Forms.Panel
        Me.x3y2pico = New System.Windows.Forms.PictureBox
        Me.x3y2picu = New System.Windows.Forms.PictureBox
        Me.x2y3pp = New System.Windows.Forms.Panel
        Me.x2y3pico = New System.Windows.Forms.PictureBox
        Me.x2y3picu = New System.Windows.Forms.PictureBox
        Me.x2y2pp = New System.Windows.Forms.Panel
        Me.x2y2pico = New System.Windows.Forms.PictureBox
        Me.x2y2picu = New System.Windows.Forms.PictureBox
        Me.x1y3pp = New System.Windows.Forms.Panel
        Me.x1y3pico = New System.Windows.Forms.PictureBox
        Me.x1y3picu = New System.Windows.Forms.PictureBox
        Me.x1y2pp = New System.Windows.Forms.Panel
        Me.x1y2pico = New System.Windows.Forms.PictureBox
        Me.x1y2picu = New System.Windows.Forms.PictureBox
        Me.x5y1pp = New System.Windows.Forms.Panel
        Me.x5y1pico = New System.Windows.Forms.PictureBox
        Me.x5y1picu = New System.Windows.Forms.PictureBox
        Me.x4y1pp = New System.Windows.Forms.Panel
        Me.x4y1pico = New System.Windows.Forms.PictureBox
        Me.x4y1picu = New System.Windows.Forms.PictureBox
        Me.x3y1pp = New System.Windows.Forms.Panel
        Me.x3y1pico = New System.Windows.Forms.PictureBox
        Me.x3y1picu = New System.Windows.Forms.PictureBox
        Me.x5y4zu = New System.Windows.Forms.Label
        Me.x5y4zo = New System.Windows.Forms.Label
        Me.x5y4zr = New System.Windows.Forms.Label
        Me.x5y4zl = New System.Windows.Forms.Label
        Me.x5y3zu = New System.Windows.Forms.Label
        Me.x5y3zo = New System.Windows.Forms.Label
        Me.x5y3zr = New System.Windows.Forms.Label
        Me.x5y3zl = New System.Windows.Forms.Label
        Me.x4y4zu = New System.Windows.Forms.Label
        Me.x4y4zo = New System.Windows.Forms.Label
        Me.x4y4zr = New System.Windows.Forms.Label
        Me.x4y4zl = New System.Windows.Forms.Label
        Me.x5y2zu = New System.Windows.Forms.Label
        Me.x5y2zo = New System.Windows.Forms.Label
        Me.x5y2zr = New System.Windows.Forms.Label
        Me.x5y2zl = New System.Windows.Forms.Label
        Me.x3y4zu = New System.Windows.Forms.Label
        Me.x3y4zo = New System.Windows.Forms.Label
        Me.x3y4zr = New System.Windows.Forms.Label
        Me.x3y4zl = New System.Windows.Forms.Label
        Me.x4y3zu = New System.Windows.Forms.Label
        Me.x4y3zo = New System.Windows.Forms.Label
        Me.x4y3zr = New System.Windows.Forms.Label
        Me.x4y3zl = New System.Windows.Forms.Label
        Me.x2y4zu = New System.Windows.Forms.Label
        Me.x2y4zo = New System.Windows.Forms.Label
        Me.x2y4zr = New System.Windows.Forms.Label
        Me.x2y4zl = New System.Windows.Forms.Label
        Me.x4y2zu = New System.Windows.Forms.Label
        Me.x4y2zo = New System.Windows.Forms.Label
        Me.x4y2zr = New System.Windows.Forms.Label
        Me.x4y2zl = New System.Windows.Forms.Label
        Me.x1y4zu = New System.Windows.Forms.Label
        Me.x1y4zo = New System.Windows.Forms.Label
        Me.x1y4zr = New System.Windows.Forms.Label
        Me.x1y4zl = New System.Windows.Forms.Label
        Me.x3y3zu = New System.Windows.Forms.Label
        Me.x3y3zo = New System.Windows.Forms.Label
        Me.x3y3zr = New System.Windows.Forms.Label
        Me.x3y3zl = New System.Windows.Forms.Label
        Me.x3y2zu = New System.Windows.Forms.Label
        Me.x3y2zo = New System.Windows.Forms.Label
        Me.x3y2zr = New System.Windows.Forms.Label
        Me.x3y2zl = New System.Windows.Forms.Label
        Me.x2y3zu = New System.Windows.Forms.Label
        Me.x2y3zo = New System.Windows.Forms.Label
        Me.x2y3zr = New System.Windows.Forms.Label
        Me.x2y3zl = New System.Windows.Forms.Label
        Me.x2y2zu = New System.Windows.Forms.Label
        Me.x2y2zo = New System.Windows.Forms.Label
        Me.x2y2zr = New System.Windows.Forms.Label
        Me.x2y2zl = New System.Windows.Forms.Label
        Me.x1y3zu = New System.Windows.Forms.Label
        Me.x1y3zo = New System.Windows.Forms.Label
        Me.x1y3zr = New System.Windows.Forms.Label
        Me.x1y3zl = New System.Windows.Forms.Label
        Me.x1y2zu = New System.Windows.Forms.Label
        Me.x1y2zo = New System.Windows.Forms.Label
        Me.x1y2zr = New System.Windows.Forms.Label
        Me.x1y2zl = New System.Windows.Forms.Label
        Me.x5y1zu = New System.Windows.Forms.Label
        Me.x5y1zo = New System.Windows.Forms.Label
        Me.x5y1zr = New System.Windows.Forms.Label
        Me.x5y1zl = New System.Windows.Forms.Label
        Me.x4y1zu = New System.Windows.Forms.Label
        Me.x4y1zo = New System.Windows.Forms.Label
        Me.x4y1zr = New System.Windows.Forms.Label
        Me.x4y1zl = New System.Windows.Forms.Label
        Me.x3y1zu = New System.Windows.Forms.Label
        Me.x3y1zo = New System.Windows.Forms.Label
        Me.x3y1zr = New System.Windows.Forms.Label
        Me.x3y1zl = New System.Windows.Forms.Label
        Me.x2y1zu = New System.Windows.Forms.Label
        Me.x2y1zo = New System.Windows.Forms.Label
        Me.x2y1zr = New System.Windows.Forms.Label
        Me.x2y1zl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cp1 = New System.Windows.Forms.Label
        Me.cp2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.p2k10 = New System.Windows.Forms.Panel
        Me.zup2k10 = New System.Windows.Forms.Label
        Me.zop2k10 = New System.Windows.Forms.Label
        Me.zrp2k10 = New System.Windows.Forms.Label
        Me.zlp2k10 = New System.Windows.Forms.Label
        Me.p2m10 = New System.Windows.Forms.PictureBox
        Me.pp2m10 = New System.Windows.Forms.PictureBox
        Me.p2k9 = New System.Windows.Forms.Panel
        Me.zup2k9 = New System.Windows.Forms.Label
        Me.zop2k9 = New System.Windows.Forms.Label
        Me.zrp2k9 = New System.Windows.Forms.Label
        Me.zlp2k9 = New System.Windows.Forms.Label
        Me.p2m9 = New System.Windows.Forms.PictureBox
        Me.pp2m9 = New System.Windows.Forms.PictureBox
        Me.p2k8 = New System.Windows.Forms.Panel
        Me.zup2k8 = New System.Windows.Forms.Label
        Me.zop2k8 = New System.Windows.Forms.Label
        Me.zrp2k8 = New System.Windows.Forms.Label
        Me.zlp2k8 = New System.Windows.Forms.Label
        Me.p2m8 = New System.Windows.Forms.PictureBox
        Me.pp2m8 = New System.Windows.Forms.PictureBox
        Me.p2k7 = New System.Windows.Forms.Panel
        Me.zup2k7 = New System.Windows.Forms.Label
        Me.zop2k7 = New System.Windows.Forms.Label
        Me.zrp2k7 = New System.Windows.Forms.Label
        Me.zlp2k7 = New System.Windows.Forms.Label
        Me.p2m7 = New System.Windows.Forms.PictureBox
        Me.pp2m7 = New System.Windows.Forms.PictureBox
        Me.p2k6 = New System.Windows.Forms.Panel
        Me.zup2k6 = New System.Windows.Forms.Label
        Me.zop2k6 = New System.Windows.Forms.Label
        Me.zrp2k6 = New System.Windows.Forms.Label
        Me.zlp2k6 = New System.Windows.Forms.Label
        Me.p2m6 = New System.Windows.Forms.PictureBox
        Me.pp2m6 = New System.Windows.Forms.PictureBox
        Me.p2k4 = New System.Windows.Forms.Panel
        Me.zup2k4 = New System.Windows.Forms.Label
        Me.zop2k4 = New System.Windows.Forms.Label
        Me.zrp2k4 = New System.Windows.Forms.Label
        Me.zlp2k4 = New System.Windows.Forms.Label
        Me.p2m4 = New System.Windows.Forms.PictureBox
        Me.pp2m4 = New System.Windows.Forms.PictureBox
        Me.p2k5 = New System.Windows.Forms.Panel
        Me.zup2k5 = New System.Windows.Forms.Label
        Me.zop2k5 = New System.Windows.Forms.Label
        Me.zrp2k5 = New System.Windows.Forms.Label
        Me.zlp2k5 = New System.Windows.Forms.Label
        Me.p2m5 = New System.Windows.Forms.PictureBox
        Me.pp2m5 = New System.Windows.Forms.PictureBox
        Me.p2k3 = New System.Windows.Forms.Panel
        Me.zup2k3 = New System.Windows.Forms.Label
        Me.zop2k3 = New System.Windows.Forms.Label
        Me.zrp2k3 = New System.Windows.Forms.Label
        Me.zlp2k3 = New System.Windows.Forms.Label
        Me.p2m3 = New System.Windows.Forms.PictureBox
        Me.pp2m3 = New System.Windows.Forms.PictureBox
        Me.p2k2 = New System.Windows.Forms.Panel
        Me.zup2k2 = New System.Windows.Forms.Label
        Me.zop2k2 = New System.Windows.Forms.Label
        Me.zrp2k2 = New System.Windows.Forms.Label
        Me.zlp2k2 = New System.Windows.Forms.Label
        Me.p2m2 = New System.Windows.Forms.PictureBox
        Me.pp2m2 = New System.Windows.Forms.PictureBox
        Me.p2k1 = New System.Windows.Forms.Panel
        Me.zup2k1 = New System.Windows.Forms.Label
        Me.zop2k1 = New System.Windows.Forms.Label
        Me.zrp2k1 = New System.Windows.Forms.Label
        Me.zlp2k1 = New System.Windows.Forms.Label
        Me.p2m1 = New System.Windows.Forms.PictureBox
        Me.pp2m1 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.x1y1zu = New System.Windows.Forms.Label
        Me.x1y1zo = New System.Windows.Forms.Label
        Me.x1y1zr = New System.Windows.Forms.Label
        Me.x1y1zl = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.x1y1pp = New System.Windows.Forms.Panel
        Me.x1y1pico = New System.Windows.Forms.PictureBox
        Me.x1y1picu = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.p1k10.SuspendLayout()
        CType(Me.p1m10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k9.SuspendLayout()
        CType(Me.p1m9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k8.SuspendLayout()
        CType(Me.p1m8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k7.SuspendLayout()
        CType(Me.p1m7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k6.SuspendLayout()
        CType(Me.p1m6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k4.SuspendLayout()
        CType(Me.p1m4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k5.SuspendLayout()
        CType(Me.p1m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k3.SuspendLayout()
        CType(Me.p1m3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k2.SuspendLayout()
        CType(Me.p1m2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1k1.SuspendLayout()
        CType(Me.p1m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp1m1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.x2y1pp.SuspendLayout()
        CType(Me.x2y1pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2y1picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x5y4pp.SuspendLayout()
        CType(Me.x5y4pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5y4picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x5y3pp.SuspendLayout()
        CType(Me.x5y3pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5y3picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x4y4pp.SuspendLayout()
        CType(Me.x4y4pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4y4picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x5y2pp.SuspendLayout()
        CType(Me.x5y2pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5y2picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x3y4pp.SuspendLayout()
        CType(Me.x3y4pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3y4picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x4y3pp.SuspendLayout()
        CType(Me.x4y3pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4y3picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x2y4pp.SuspendLayout()
        CType(Me.x2y4pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2y4picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x4y2pp.SuspendLayout()
        CType(Me.x4y2pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4y2picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x1y4pp.SuspendLayout()
        CType(Me.x1y4pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1y4picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x3y3pp.SuspendLayout()
        CType(Me.x3y3pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3y3picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x3y2pp.SuspendLayout()
        CType(Me.x3y2pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3y2picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x2y3pp.SuspendLayout()
        CType(Me.x2y3pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2y3picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x2y2pp.SuspendLayout()
        CType(Me.x2y2pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2y2picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x1y3pp.SuspendLayout()
        CType(Me.x1y3pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1y3picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x1y2pp.SuspendLayout()
        CType(Me.x1y2pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1y2picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x5y1pp.SuspendLayout()
        CType(Me.x5y1pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5y1picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x4y1pp.SuspendLayout()
        CType(Me.x4y1pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4y1picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x3y1pp.SuspendLayout()
        CType(Me.x3y1pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3y1picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.p2k10.SuspendLayout()
        CType(Me.p2m10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k9.SuspendLayout()
        CType(Me.p2m9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k8.SuspendLayout()
        CType(Me.p2m8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k7.SuspendLayout()
        CType(Me.p2m7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k6.SuspendLayout()
        CType(Me.p2m6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k4.SuspendLayout()
        CType(Me.p2m4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k5.SuspendLayout()
        CType(Me.p2m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k3.SuspendLayout()
        CType(Me.p2m3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k2.SuspendLayout()
        CType(Me.p2m2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2k1.SuspendLayout()
        CType(Me.p2m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp2m1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.x1y1pp.SuspendLayout()
        CType(Me.x1y1pico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1y1picu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1366, 25)
        Me.Panel1.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(954, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.TabStop = False
        Me.Button6.Text = "Entwickler"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1052, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.TabStop = False
        Me.Button5.Text = "Info"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(1130, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.TabStop = False
        Me.Button4.Text = "Reset"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1208, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.Button3.Text = "Minimieren"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(266, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1286, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "Beenden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.ra1
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rippie Allstars - Solo 2 Players 20K 0.0.1.2 "
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.p1k10)
        Me.Panel2.Controls.Add(Me.p1k9)
        Me.Panel2.Controls.Add(Me.p1k8)
        Me.Panel2.Controls.Add(Me.p1k7)
        Me.Panel2.Controls.Add(Me.p1k6)
        Me.Panel2.Location = New System.Drawing.Point(45, 140)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(248, 604)
        Me.Panel2.TabIndex = 2
        '
        'p1k10
        '
        Me.p1k10.BackColor = System.Drawing.Color.Turquoise
        Me.p1k10.Controls.Add(Me.zup1k10)
        Me.p1k10.Controls.Add(Me.zop1k10)
        Me.p1k10.Controls.Add(Me.zrp1k10)
        Me.p1k10.Controls.Add(Me.zlp1k10)
        Me.p1k10.Controls.Add(Me.p1m10)
        Me.p1k10.Controls.Add(Me.pp1m10)
        Me.p1k10.Location = New System.Drawing.Point(126, 483)
        Me.p1k10.Name = "p1k10"
        Me.p1k10.Size = New System.Drawing.Size(113, 113)
        Me.p1k10.TabIndex = 12
        '
        'zup1k10
        '
        Me.zup1k10.AutoSize = True
        Me.zup1k10.BackColor = System.Drawing.Color.Silver
        Me.zup1k10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k10.Location = New System.Drawing.Point(50, 88)
        Me.zup1k10.Name = "zup1k10"
        Me.zup1k10.Size = New System.Drawing.Size(16, 16)
        Me.zup1k10.TabIndex = 5
        Me.zup1k10.Text = "0"
        '
        'zop1k10
        '
        Me.zop1k10.AutoSize = True
        Me.zop1k10.BackColor = System.Drawing.Color.Silver
        Me.zop1k10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k10.Location = New System.Drawing.Point(50, 9)
        Me.zop1k10.Name = "zop1k10"
        Me.zop1k10.Size = New System.Drawing.Size(16, 16)
        Me.zop1k10.TabIndex = 4
        Me.zop1k10.Text = "0"
        '
        'zrp1k10
        '
        Me.zrp1k10.AutoSize = True
        Me.zrp1k10.BackColor = System.Drawing.Color.Silver
        Me.zrp1k10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k10.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k10.Name = "zrp1k10"
        Me.zrp1k10.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k10.TabIndex = 3
        Me.zrp1k10.Text = "0"
        '
        'zlp1k10
        '
        Me.zlp1k10.AutoSize = True
        Me.zlp1k10.BackColor = System.Drawing.Color.Silver
        Me.zlp1k10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k10.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k10.Name = "zlp1k10"
        Me.zlp1k10.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k10.TabIndex = 2
        Me.zlp1k10.Text = "0"
        '
        'p1m10
        '
        Me.p1m10.BackgroundImage = My.Resources.Resources.te11
        Me.p1m10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m10.Location = New System.Drawing.Point(18, 17)
        Me.p1m10.Name = "p1m10"
        Me.p1m10.Size = New System.Drawing.Size(77, 80)
        Me.p1m10.TabIndex = 1
        Me.p1m10.TabStop = False
        '
        'pp1m10
        '
        Me.pp1m10.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m10.Location = New System.Drawing.Point(4, 4)
        Me.pp1m10.Name = "pp1m10"
        Me.pp1m10.Size = New System.Drawing.Size(105, 105)
        Me.pp1m10.TabIndex = 0
        Me.pp1m10.TabStop = False
        '
        'p1k9
        '
        Me.p1k9.BackColor = System.Drawing.Color.Turquoise
        Me.p1k9.Controls.Add(Me.zup1k9)
        Me.p1k9.Controls.Add(Me.zop1k9)
        Me.p1k9.Controls.Add(Me.zrp1k9)
        Me.p1k9.Controls.Add(Me.zlp1k9)
        Me.p1k9.Controls.Add(Me.p1m9)
        Me.p1k9.Controls.Add(Me.pp1m9)
        Me.p1k9.Location = New System.Drawing.Point(7, 483)
        Me.p1k9.Name = "p1k9"
        Me.p1k9.Size = New System.Drawing.Size(113, 113)
        Me.p1k9.TabIndex = 11
        '
        'zup1k9
        '
        Me.zup1k9.AutoSize = True
        Me.zup1k9.BackColor = System.Drawing.Color.Silver
        Me.zup1k9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k9.Location = New System.Drawing.Point(50, 88)
        Me.zup1k9.Name = "zup1k9"
        Me.zup1k9.Size = New System.Drawing.Size(16, 16)
        Me.zup1k9.TabIndex = 5
        Me.zup1k9.Text = "0"
        '
        'zop1k9
        '
        Me.zop1k9.AutoSize = True
        Me.zop1k9.BackColor = System.Drawing.Color.Silver
        Me.zop1k9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k9.Location = New System.Drawing.Point(50, 9)
        Me.zop1k9.Name = "zop1k9"
        Me.zop1k9.Size = New System.Drawing.Size(16, 16)
        Me.zop1k9.TabIndex = 4
        Me.zop1k9.Text = "0"
        '
        'zrp1k9
        '
        Me.zrp1k9.AutoSize = True
        Me.zrp1k9.BackColor = System.Drawing.Color.Silver
        Me.zrp1k9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k9.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k9.Name = "zrp1k9"
        Me.zrp1k9.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k9.TabIndex = 3
        Me.zrp1k9.Text = "0"
        '
        'zlp1k9
        '
        Me.zlp1k9.AutoSize = True
        Me.zlp1k9.BackColor = System.Drawing.Color.Silver
        Me.zlp1k9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k9.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k9.Name = "zlp1k9"
        Me.zlp1k9.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k9.TabIndex = 2
        Me.zlp1k9.Text = "0"
        '
        'p1m9
        '
        Me.p1m9.BackgroundImage = My.Resources.Resources.mox22
        Me.p1m9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m9.Location = New System.Drawing.Point(18, 17)
        Me.p1m9.Name = "p1m9"
        Me.p1m9.Size = New System.Drawing.Size(77, 80)
        Me.p1m9.TabIndex = 1
        Me.p1m9.TabStop = False
        '
        'pp1m9
        '
        Me.pp1m9.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m9.Location = New System.Drawing.Point(4, 4)
        Me.pp1m9.Name = "pp1m9"
        Me.pp1m9.Size = New System.Drawing.Size(105, 105)
        Me.pp1m9.TabIndex = 0
        Me.pp1m9.TabStop = False
        '
        'p1k8
        '
        Me.p1k8.BackColor = System.Drawing.Color.Turquoise
        Me.p1k8.Controls.Add(Me.zup1k8)
        Me.p1k8.Controls.Add(Me.zop1k8)
        Me.p1k8.Controls.Add(Me.zrp1k8)
        Me.p1k8.Controls.Add(Me.zlp1k8)
        Me.p1k8.Controls.Add(Me.p1m8)
        Me.p1k8.Controls.Add(Me.pp1m8)
        Me.p1k8.Location = New System.Drawing.Point(126, 364)
        Me.p1k8.Name = "p1k8"
        Me.p1k8.Size = New System.Drawing.Size(113, 113)
        Me.p1k8.TabIndex = 10
        '
        'zup1k8
        '
        Me.zup1k8.AutoSize = True
        Me.zup1k8.BackColor = System.Drawing.Color.Silver
        Me.zup1k8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k8.Location = New System.Drawing.Point(50, 88)
        Me.zup1k8.Name = "zup1k8"
        Me.zup1k8.Size = New System.Drawing.Size(16, 16)
        Me.zup1k8.TabIndex = 5
        Me.zup1k8.Text = "0"
        '
        'zop1k8
        '
        Me.zop1k8.AutoSize = True
        Me.zop1k8.BackColor = System.Drawing.Color.Silver
        Me.zop1k8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k8.Location = New System.Drawing.Point(50, 9)
        Me.zop1k8.Name = "zop1k8"
        Me.zop1k8.Size = New System.Drawing.Size(16, 16)
        Me.zop1k8.TabIndex = 4
        Me.zop1k8.Text = "0"
        '
        'zrp1k8
        '
        Me.zrp1k8.AutoSize = True
        Me.zrp1k8.BackColor = System.Drawing.Color.Silver
        Me.zrp1k8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k8.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k8.Name = "zrp1k8"
        Me.zrp1k8.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k8.TabIndex = 3
        Me.zrp1k8.Text = "0"
        '
        'zlp1k8
        '
        Me.zlp1k8.AutoSize = True
        Me.zlp1k8.BackColor = System.Drawing.Color.Silver
        Me.zlp1k8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k8.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k8.Name = "zlp1k8"
        Me.zlp1k8.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k8.TabIndex = 2
        Me.zlp1k8.Text = "0"
        '
        'p1m8
        '
        Me.p1m8.BackgroundImage = My.Resources.Resources.exo11
        Me.p1m8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m8.Location = New System.Drawing.Point(18, 17)
        Me.p1m8.Name = "p1m8"
        Me.p1m8.Size = New System.Drawing.Size(77, 80)
        Me.p1m8.TabIndex = 1
        Me.p1m8.TabStop = False
        '
        'pp1m8
        '
        Me.pp1m8.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m8.Location = New System.Drawing.Point(4, 4)
        Me.pp1m8.Name = "pp1m8"
        Me.pp1m8.Size = New System.Drawing.Size(105, 105)
        Me.pp1m8.TabIndex = 0
        Me.pp1m8.TabStop = False
        '
        'p1k7
        '
        Me.p1k7.BackColor = System.Drawing.Color.Turquoise
        Me.p1k7.Controls.Add(Me.zup1k7)
        Me.p1k7.Controls.Add(Me.zop1k7)
        Me.p1k7.Controls.Add(Me.zrp1k7)
        Me.p1k7.Controls.Add(Me.zlp1k7)
        Me.p1k7.Controls.Add(Me.p1m7)
        Me.p1k7.Controls.Add(Me.pp1m7)
        Me.p1k7.Location = New System.Drawing.Point(7, 364)
        Me.p1k7.Name = "p1k7"
        Me.p1k7.Size = New System.Drawing.Size(113, 113)
        Me.p1k7.TabIndex = 9
        '
        'zup1k7
        '
        Me.zup1k7.AutoSize = True
        Me.zup1k7.BackColor = System.Drawing.Color.Silver
        Me.zup1k7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k7.Location = New System.Drawing.Point(50, 88)
        Me.zup1k7.Name = "zup1k7"
        Me.zup1k7.Size = New System.Drawing.Size(16, 16)
        Me.zup1k7.TabIndex = 5
        Me.zup1k7.Text = "0"
        '
        'zop1k7
        '
        Me.zop1k7.AutoSize = True
        Me.zop1k7.BackColor = System.Drawing.Color.Silver
        Me.zop1k7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k7.Location = New System.Drawing.Point(50, 9)
        Me.zop1k7.Name = "zop1k7"
        Me.zop1k7.Size = New System.Drawing.Size(16, 16)
        Me.zop1k7.TabIndex = 4
        Me.zop1k7.Text = "0"
        '
        'zrp1k7
        '
        Me.zrp1k7.AutoSize = True
        Me.zrp1k7.BackColor = System.Drawing.Color.Silver
        Me.zrp1k7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k7.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k7.Name = "zrp1k7"
        Me.zrp1k7.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k7.TabIndex = 3
        Me.zrp1k7.Text = "0"
        '
        'zlp1k7
        '
        Me.zlp1k7.AutoSize = True
        Me.zlp1k7.BackColor = System.Drawing.Color.Silver
        Me.zlp1k7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k7.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k7.Name = "zlp1k7"
        Me.zlp1k7.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k7.TabIndex = 2
        Me.zlp1k7.Text = "0"
        '
        'p1m7
        '
        Me.p1m7.BackgroundImage = My.Resources.Resources.bast11
        Me.p1m7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m7.Location = New System.Drawing.Point(18, 17)
        Me.p1m7.Name = "p1m7"
        Me.p1m7.Size = New System.Drawing.Size(77, 80)
        Me.p1m7.TabIndex = 1
        Me.p1m7.TabStop = False
        '
        'pp1m7
        '
        Me.pp1m7.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m7.Location = New System.Drawing.Point(4, 4)
        Me.pp1m7.Name = "pp1m7"
        Me.pp1m7.Size = New System.Drawing.Size(105, 105)
        Me.pp1m7.TabIndex = 0
        Me.pp1m7.TabStop = False
        '
        'p1k6
        '
        Me.p1k6.BackColor = System.Drawing.Color.Turquoise
        Me.p1k6.Controls.Add(Me.zup1k6)
        Me.p1k6.Controls.Add(Me.zop1k6)
        Me.p1k6.Controls.Add(Me.zrp1k6)
        Me.p1k6.Controls.Add(Me.zlp1k6)
        Me.p1k6.Controls.Add(Me.p1m6)
        Me.p1k6.Controls.Add(Me.pp1m6)
        Me.p1k6.Location = New System.Drawing.Point(126, 245)
        Me.p1k6.Name = "p1k6"
        Me.p1k6.Size = New System.Drawing.Size(113, 113)
        Me.p1k6.TabIndex = 8
        '
        'zup1k6
        '
        Me.zup1k6.AutoSize = True
        Me.zup1k6.BackColor = System.Drawing.Color.Silver
        Me.zup1k6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k6.Location = New System.Drawing.Point(50, 88)
        Me.zup1k6.Name = "zup1k6"
        Me.zup1k6.Size = New System.Drawing.Size(16, 16)
        Me.zup1k6.TabIndex = 5
        Me.zup1k6.Text = "0"
        '
        'zop1k6
        '
        Me.zop1k6.AutoSize = True
        Me.zop1k6.BackColor = System.Drawing.Color.Silver
        Me.zop1k6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k6.Location = New System.Drawing.Point(50, 9)
        Me.zop1k6.Name = "zop1k6"
        Me.zop1k6.Size = New System.Drawing.Size(16, 16)
        Me.zop1k6.TabIndex = 4
        Me.zop1k6.Text = "0"
        '
        'zrp1k6
        '
        Me.zrp1k6.AutoSize = True
        Me.zrp1k6.BackColor = System.Drawing.Color.Silver
        Me.zrp1k6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k6.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k6.Name = "zrp1k6"
        Me.zrp1k6.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k6.TabIndex = 3
        Me.zrp1k6.Text = "0"
        '
        'zlp1k6
        '
        Me.zlp1k6.AutoSize = True
        Me.zlp1k6.BackColor = System.Drawing.Color.Silver
        Me.zlp1k6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k6.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k6.Name = "zlp1k6"
        Me.zlp1k6.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k6.TabIndex = 2
        Me.zlp1k6.Text = "0"
        '
        'p1m6
        '
        Me.p1m6.BackgroundImage = My.Resources.Resources.spob11
        Me.p1m6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m6.Cursor = System.Windows.Forms.Cursors.Hand
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
