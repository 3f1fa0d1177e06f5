' Declares a Windows Forms window whose state is kept entirely in fields. These are named panels,
' labels, buttons and picture boxes, two families of timers, a few shared counters with fixed
' starting values, and eighteen numbered slots that each repeat the same set of control and value
' fields. Construction runs every field initializer first, so each counter and slot image has its
' starting value before New calls InitializeComponent. Disposal releases the components container
' and then hands over to the base form. The eighteen slots must stay identical in layout and
' defaults for a change here to stay consistent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control and timer field is Friend WithEvents, so any code in the assembly can reach
    ''' it. Any method with a matching Handles clause is wired to its events automatically.
    ''' Assigning a new instance to one of these fields moves those handlers to the new object and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered slot controls begin here. For each n from 1 to 18 there is a gal n label, a mal
    ''' n label, a monknopf n button and a ti n timer. Slots 11 to 18 are declared out of numeric
    ''' order, which has no effect because the declaration order of fields carries no meaning.
    ''' </summary>
    Friend WithEvents monknopf1 As System.Windows.Forms.Button
    Friend WithEvents gal1 As System.Windows.Forms.Label
    Friend WithEvents mal1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread running the form's message loop.
    ''' Reactions to Timer1 and ti1 through ti18 therefore run one at a time on that thread and can
    ''' read or write the fields below without locking. A slow Tick reaction delays every other
    ''' timer and every repaint.
    ''' </summary>
    Friend WithEvents ti1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents gal2 As System.Windows.Forms.Label
    Friend WithEvents mal2 As System.Windows.Forms.Label
    Friend WithEvents monknopf2 As System.Windows.Forms.Button
    Friend WithEvents ti2 As System.Windows.Forms.Timer
    Friend WithEvents gal3 As System.Windows.Forms.Label
    Friend WithEvents mal3 As System.Windows.Forms.Label
    Friend WithEvents monknopf3 As System.Windows.Forms.Button
    Friend WithEvents ti3 As System.Windows.Forms.Timer
    Friend WithEvents gal4 As System.Windows.Forms.Label
    Friend WithEvents mal4 As System.Windows.Forms.Label
    Friend WithEvents monknopf4 As System.Windows.Forms.Button
    Friend WithEvents ti4 As System.Windows.Forms.Timer
    Friend WithEvents gal5 As System.Windows.Forms.Label
    Friend WithEvents mal5 As System.Windows.Forms.Label
    Friend WithEvents monknopf5 As System.Windows.Forms.Button
    Friend WithEvents ti5 As System.Windows.Forms.Timer
    Friend WithEvents gal6 As System.Windows.Forms.Label
    Friend WithEvents mal6 As System.Windows.Forms.Label
    Friend WithEvents monknopf6 As System.Windows.Forms.Button
    Friend WithEvents ti6 As System.Windows.Forms.Timer
    Friend WithEvents gal7 As System.Windows.Forms.Label
    Friend WithEvents mal7 As System.Windows.Forms.Label
    Friend WithEvents monknopf7 As System.Windows.Forms.Button
    Friend WithEvents ti7 As System.Windows.Forms.Timer
    Friend WithEvents gal8 As System.Windows.Forms.Label
    Friend WithEvents mal8 As System.Windows.Forms.Label
    Friend WithEvents monknopf8 As System.Windows.Forms.Button
    Friend WithEvents ti8 As System.Windows.Forms.Timer
    Friend WithEvents gal9 As System.Windows.Forms.Label
    Friend WithEvents mal9 As System.Windows.Forms.Label
    Friend WithEvents monknopf9 As System.Windows.Forms.Button
    Friend WithEvents ti9 As System.Windows.Forms.Timer
    Friend WithEvents gal10 As System.Windows.Forms.Label
    Friend WithEvents mal10 As System.Windows.Forms.Label
    Friend WithEvents monknopf10 As System.Windows.Forms.Button
    Friend WithEvents ti10 As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents gal11 As System.Windows.Forms.Label
    Friend WithEvents mal11 As System.Windows.Forms.Label
    Friend WithEvents monknopf11 As System.Windows.Forms.Button
    Friend WithEvents gal12 As System.Windows.Forms.Label
    Friend WithEvents mal12 As System.Windows.Forms.Label
    Friend WithEvents monknopf12 As System.Windows.Forms.Button
    Friend WithEvents ti11 As System.Windows.Forms.Timer
    Friend WithEvents ti12 As System.Windows.Forms.Timer
    Friend WithEvents gal14 As System.Windows.Forms.Label
    Friend WithEvents mal14 As System.Windows.Forms.Label
    Friend WithEvents monknopf14 As System.Windows.Forms.Button
    Friend WithEvents gal15 As System.Windows.Forms.Label
    Friend WithEvents mal15 As System.Windows.Forms.Label
    Friend WithEvents monknopf15 As System.Windows.Forms.Button
    Friend WithEvents gal13 As System.Windows.Forms.Label
    Friend WithEvents mal13 As System.Windows.Forms.Label
    Friend WithEvents monknopf13 As System.Windows.Forms.Button
    Friend WithEvents ti13 As System.Windows.Forms.Timer
    Friend WithEvents ti14 As System.Windows.Forms.Timer
    Friend WithEvents ti15 As System.Windows.Forms.Timer
    Friend WithEvents gal16 As System.Windows.Forms.Label
    Friend WithEvents mal16 As System.Windows.Forms.Label
    Friend WithEvents monknopf16 As System.Windows.Forms.Button
    Friend WithEvents gal18 As System.Windows.Forms.Label
    Friend WithEvents mal18 As System.Windows.Forms.Label
    Friend WithEvents monknopf18 As System.Windows.Forms.Button
    Friend WithEvents gal17 As System.Windows.Forms.Label
    Friend WithEvents mal17 As System.Windows.Forms.Label
    Friend WithEvents monknopf17 As System.Windows.Forms.Button
    Friend WithEvents ti16 As System.Windows.Forms.Timer
    Friend WithEvents ti17 As System.Windows.Forms.Timer
    Friend WithEvents ti18 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

    ''' <summary>
    ''' la1 and tts have no initializer, so, like every Integer field without one, they start at 0
    ''' when the form is created.
    ''' </summary>
    Private la1 As Integer
    Private tts As Integer
    ''' <summary>
    ''' tim1 through tim18 give one Integer per slot number, each starting at 0. They are numbered
    ''' in step with the ti timers, so keeping the per-slot sets complete means a new slot gets both
    ''' a timer and a matching tim field.
    ''' </summary>
    Private tim1 As Integer
    Private tim2 As Integer
    Private tim3 As Integer
    Private tim4 As Integer
    Private tim5 As Integer
    Private tim6 As Integer
    Private tim7 As Integer
    Private tim8 As Integer
    Private tim9 As Integer
    Private tim10 As Integer
    Private tim11 As Integer
    Private tim12 As Integer
    Private tim13 As Integer
    Private tim14 As Integer
    Private tim15 As Integer
    Private tim16 As Integer
    Private tim17 As Integer
    Private tim18 As Integer
    ''' <summary>
    ''' Field initializers set these values when a Map1 object is constructed, so every new instance
    ''' starts from 50 gold and leben 240. Creating a fresh instance resets all of them to these
    ''' literals.
    ''' </summary>
    Private gold As Integer = 50
    Private leben As Integer = 240
    ''' <summary>
    ''' The angriff values form a set of four that start at 1, 1, 60 and 1. The rüstung set below
    ''' mirrors it and starts at 4, 5, 20 and 1. Each set pairs a base value with an a1 value, an
    ''' ak1 value and a lvl counter, so a change to the shape of one set belongs in the other to
    ''' keep them parallel.
    ''' </summary>
    Private angriff As Integer = 1
    Private angriffa1 As Integer = 1
    Private angriffak1 As Integer = 60
    Private angrifflvl As Integer = 1
    Private rüstung As Integer = 4
    Private rüstunga1 As Integer = 5
    Private rüstungak1 As Integer = 20
    Private rüstunglvl As Integer = 1
    ''' <summary>
    ''' score and angriffe both start at 0 here, while every per-slot scoreN below starts at 1, so
    ''' the class-wide score and the slot scores begin at different values.
    ''' </summary>
    Private score As Integer = 0
    Private angriffe As Integer = 0
    ''' <summary>
    ''' Slot 1 begins here. Every slot n from 1 to 18 repeats the same eighteen fields in the same
    ''' order: butNsx, butNsy, butNlx and butNly; goldNlsx, goldN, goldNllx and goldNlly; montpN,
    ''' monftpN and monangN; labtpNsx, labtpNlx and labtpNly; the monsterN image; scoreN; and the
    ''' monknN and monweN flags. That gives 324 slot fields in all.
    ''' </summary>
    Private but1sx As Integer
    Private but1sy As Integer
    Private but1lx As Integer
    Private but1ly As Integer
    Private gold1lsx As Integer
    Private gold1 As Integer
    Private gold1llx As Integer
    Private gold1lly As Integer
    ''' <summary>
    ''' montpN, monftpN and monangN have no initializer, so each starts at 0 until something assigns
    ''' it.
    ''' </summary>
    Private montp1 As Integer
    Private monftp1 As Integer
    Private monang1 As Integer
    Private labtp1sx As Integer
    Private labtp1lx As Integer
    Private labtp1ly As Integer
    ''' <summary>
    ''' This image initializer runs during construction, after the base Form constructor and before
    ''' the InitializeComponent call in New. monster1 therefore already holds the Borg resource when
    ''' that call runs, and all eighteen slots start from that same resource.
    ''' </summary>
    Private monster1 As Image = My.Resources.Borg
    ''' <summary>
    ''' Each scoreN starts at 1 rather than 0, unlike the class-wide score. A fresh slot therefore
    ''' reads as 1 before anything changes it.
    ''' </summary>
    Private score1 As Integer = 1
    ''' <summary>
    ''' Both per-slot flags start True, so every slot begins in the same flag state. Across eighteen
    ''' slots, that is 36 flags that all start True.
    ''' </summary>
    Private monkn1 As Boolean = True
    Private monwe1 As Boolean = True
    ''' <summary>
    ''' Slot 2 repeats slot 1's layout and defaults exactly. A change to one slot's field list or
    ''' starting values has to be copied into all eighteen blocks, because each block is written out
    ''' by hand rather than built from one definition.
    ''' </summary>
    Private but2sx As Integer
    Private but2sy As Integer
    Private but2lx As Integer
    Private but2ly As Integer
    Private gold2lsx As Integer
    Private gold2 As Integer
    Private gold2llx As Integer
    Private gold2lly As Integer
    Private montp2 As Integer
    Private monftp2 As Integer
    Private monang2 As Integer
    Private labtp2sx As Integer
    Private labtp2lx As Integer
    Private labtp2ly As Integer
    Private monster2 As Image = My.Resources.Borg
    Private score2 As Integer = 1
    Private monkn2 As Boolean = True
    Private monwe2 As Boolean = True
    Private but3sx As Integer
    Private but3sy As Integer
    Private but3lx As Integer
    Private but3ly As Integer
    Private gold3lsx As Integer
    Private gold3 As Integer
    Private gold3llx As Integer
    Private gold3lly As Integer
    Private montp3 As Integer
    Private monftp3 As Integer
    Private monang3 As Integer
    Private labtp3sx As Integer
    Private labtp3lx As Integer
    Private labtp3ly As Integer
    Private monster3 As Image = My.Resources.Borg
    Private score3 As Integer = 1
    Private monkn3 As Boolean = True
    Private monwe3 As Boolean = True
    Private but4sx As Integer
    Private but4sy As Integer
    Private but4lx As Integer
    Private but4ly As Integer
    Private gold4lsx As Integer
    Private gold4 As Integer
    Private gold4llx As Integer
    Private gold4lly As Integer
    Private montp4 As Integer
    Private monftp4 As Integer
    Private monang4 As Integer
    Private labtp4sx As Integer
    Private labtp4lx As Integer
    Private labtp4ly As Integer
    Private monster4 As Image = My.Resources.Borg
    Private score4 As Integer = 1
    Private monkn4 As Boolean = True
    Private monwe4 As Boolean = True
    Private but5sx As Integer
    Private but5sy As Integer
    Private but5lx As Integer
    Private but5ly As Integer
    Private gold5lsx As Integer
    Private gold5 As Integer
    Private gold5llx As Integer
    Private gold5lly As Integer
    Private montp5 As Integer
    Private monftp5 As Integer
    Private monang5 As Integer
    Private labtp5sx As Integer
    Private labtp5lx As Integer
    Private labtp5ly As Integer
    Private monster5 As Image = My.Resources.Borg
    Private score5 As Integer = 1
    Private monkn5 As Boolean = True
    Private monwe5 As Boolean = True
    Private but6sx As Integer
    Private but6sy As Integer
    Private but6lx As Integer
    Private but6ly As Integer
    Private gold6lsx As Integer
    Private gold6 As Integer
    Private gold6llx As Integer
    Private gold6lly As Integer
    Private montp6 As Integer
    Private monftp6 As Integer
    Private monang6 As Integer
    Private labtp6sx As Integer
    Private labtp6lx As Integer
    Private labtp6ly As Integer
    Private monster6 As Image = My.Resources.Borg
    Private score6 As Integer = 1
    Private monkn6 As Boolean = True
    Private monwe6 As Boolean = True
    Private but7sx As Integer
    Private but7sy As Integer
    Private but7lx As Integer
    Private but7ly As Integer
    Private gold7lsx As Integer
    Private gold7 As Integer
    Private gold7llx As Integer
    Private gold7lly As Integer
    Private montp7 As Integer
    Private monftp7 As Integer
    Private monang7 As Integer
    Private labtp7sx As Integer
    Private labtp7lx As Integer
    Private labtp7ly As Integer
    Private monster7 As Image = My.Resources.Borg
    Private score7 As Integer = 1
    Private monkn7 As Boolean = True
    Private monwe7 As Boolean = True
    Private but8sx As Integer
    Private but8sy As Integer
    Private but8lx As Integer
    Private but8ly As Integer
    Private gold8lsx As Integer
    Private gold8 As Integer
    Private gold8llx As Integer
    Private gold8lly As Integer
    Private montp8 As Integer
    Private monftp8 As Integer
    Private monang8 As Integer
    Private labtp8sx As Integer
    Private labtp8lx As Integer
    Private labtp8ly As Integer
    Private monster8 As Image = My.Resources.Borg
    Private score8 As Integer = 1
    Private monkn8 As Boolean = True
    Private monwe8 As Boolean = True
    Private but9sx As Integer
    Private but9sy As Integer
    Private but9lx As Integer
    Private but9ly As Integer
    Private gold9lsx As Integer
    Private gold9 As Integer
    Private gold9llx As Integer
    Private gold9lly As Integer
    Private montp9 As Integer
    Private monftp9 As Integer
    Private monang9 As Integer
    Private labtp9sx As Integer
    Private labtp9lx As Integer
    Private labtp9ly As Integer
    Private monster9 As Image = My.Resources.Borg
    Private score9 As Integer = 1
    Private monkn9 As Boolean = True
    Private monwe9 As Boolean = True
    Private but10sx As Integer
    Private but10sy As Integer
    Private but10lx As Integer
    Private but10ly As Integer
    Private gold10lsx As Integer
    Private gold10 As Integer
    Private gold10llx As Integer
    Private gold10lly As Integer
    Private montp10 As Integer
    Private monftp10 As Integer
    Private monang10 As Integer
    Private labtp10sx As Integer
    Private labtp10lx As Integer
    Private labtp10ly As Integer
    Private monster10 As Image = My.Resources.Borg
    Private score10 As Integer = 1
    Private monkn10 As Boolean = True
    Private monwe10 As Boolean = True
    Private but11sx As Integer
    Private but11sy As Integer
    Private but11lx As Integer
    Private but11ly As Integer
    Private gold11lsx As Integer
    Private gold11 As Integer
    Private gold11llx As Integer
    Private gold11lly As Integer
    Private montp11 As Integer
    Private monftp11 As Integer
    Private monang11 As Integer
    Private labtp11sx As Integer
    Private labtp11lx As Integer
    Private labtp11ly As Integer
    Private monster11 As Image = My.Resources.Borg
    Private score11 As Integer = 1
    Private monkn11 As Boolean = True
    Private monwe11 As Boolean = True
    Private but12sx As Integer
    Private but12sy As Integer
    Private but12lx As Integer
    Private but12ly As Integer
    Private gold12lsx As Integer
    Private gold12 As Integer
    Private gold12llx As Integer
    Private gold12lly As Integer
    Private montp12 As Integer
    Private monftp12 As Integer
    Private monang12 As Integer
    Private labtp12sx As Integer
    Private labtp12lx As Integer
    Private labtp12ly As Integer
    Private monster12 As Image = My.Resources.Borg
    Private score12 As Integer = 1
    Private monkn12 As Boolean = True
    Private monwe12 As Boolean = True
    Private but13sx As Integer
    Private but13sy As Integer
    Private but13lx As Integer
    Private but13ly As Integer
    Private gold13lsx As Integer
    Private gold13 As Integer
    Private gold13llx As Integer
    Private gold13lly As Integer
    Private montp13 As Integer
    Private monftp13 As Integer
    Private monang13 As Integer
    Private labtp13sx As Integer
    Private labtp13lx As Integer
    Private labtp13ly As Integer
    Private monster13 As Image = My.Resources.Borg
    Private score13 As Integer = 1
    Private monkn13 As Boolean = True
    Private monwe13 As Boolean = True
    Private but14sx As Integer
    Private but14sy As Integer
    Private but14lx As Integer
    Private but14ly As Integer
    Private gold14lsx As Integer
    Private gold14 As Integer
    Private gold14llx As Integer
    Private gold14lly As Integer
    Private montp14 As Integer
    Private monftp14 As Integer
    Private monang14 As Integer
    Private labtp14sx As Integer
    Private labtp14lx As Integer
    Private labtp14ly As Integer
    Private monster14 As Image = My.Resources.Borg
    Private score14 As Integer = 1
    Private monkn14 As Boolean = True
    Private monwe14 As Boolean = True
    Private but15sx As Integer
    Private but15sy As Integer
    Private but15lx As Integer
    Private but15ly As Integer
    Private gold15lsx As Integer
    Private gold15 As Integer
    Private gold15llx As Integer
    Private gold15lly As Integer
    Private montp15 As Integer
    Private monftp15 As Integer
    Private monang15 As Integer
    Private labtp15sx As Integer
    Private labtp15lx As Integer
    Private labtp15ly As Integer
    Private monster15 As Image = My.Resources.Borg
    Private score15 As Integer = 1
    Private monkn15 As Boolean = True
    Private monwe15 As Boolean = True
    Private but16sx As Integer
    Private but16sy As Integer
    Private but16lx As Integer
    Private but16ly As Integer
    Private gold16lsx As Integer
    Private gold16 As Integer
    Private gold16llx As Integer
    Private gold16lly As Integer
    Private montp16 As Integer
    Private monftp16 As Integer
    Private monang16 As Integer
    Private labtp16sx As Integer
    Private labtp16lx As Integer
    Private labtp16ly As Integer
    Private monster16 As Image = My.Resources.Borg
    Private score16 As Integer = 1
    Private monkn16 As Boolean = True
    Private monwe16 As Boolean = True
    Private but17sx As Integer
    Private but17sy As Integer
    Private but17lx As Integer
    Private but17ly As Integer
    Private gold17lsx As Integer
    Private gold17 As Integer
    Private gold17llx As Integer
    Private gold17lly As Integer
    Private montp17 As Integer
    Private monftp17 As Integer
    Private monang17 As Integer
    Private labtp17sx As Integer
    Private labtp17lx As Integer
    Private labtp17ly As Integer
    Private monster17 As Image = My.Resources.Borg
    Private score17 As Integer = 1
    Private monkn17 As Boolean = True
    Private monwe17 As Boolean = True
    ''' <summary>
    ''' Slot 18 is the last block of per-slot fields. Adding a nineteenth slot means writing a new
    ''' eighteen-field block here, plus the matching gal, mal, monknopf, ti and tim declarations
    ''' above.
    ''' </summary>
    Private but18sx As Integer
    Private but18sy As Integer
    Private but18lx As Integer
    Private but18ly As Integer
    Private gold18lsx As Integer
    Private gold18 As Integer
    Private gold18llx As Integer
    Private gold18lly As Integer
    Private montp18 As Integer
    Private monftp18 As Integer
    Private monang18 As Integer
    Private labtp18sx As Integer
    Private labtp18lx As Integer
    Private labtp18ly As Integer
    Private monster18 As Image = My.Resources.Borg
    Private score18 As Integer = 1
    Private monkn18 As Boolean = True
    Private monwe18 As Boolean = True

    ''' <summary>
    ''' New only calls InitializeComponent. By the time that call runs, every field initializer in
    ''' the class has already executed, so gold, leben, the angriff and rüstung sets and the
    ''' eighteen monster images all hold their starting values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even when disposing the container throws, so
        ' the form's own cleanup is never skipped.
        Try
            ' Components are released only when disposing is True, meaning Dispose was called
            ' explicitly rather than during finalization. components stays Nothing when no
            ' container was ever created, and this check skips it in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form dispose releases the window handle and disposes each control in the
            ' form's Controls collection, after the container above has been handled.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
