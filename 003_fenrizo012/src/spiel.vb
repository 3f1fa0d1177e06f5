<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    'Windows Form-Designer benötigt diese Prozedur.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are maintained by the Windows Forms designer, which rewrites this partial class
    ''' when the form is saved there. Hand edits here can be lost, so rename or add controls through
    ''' the designer.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach Label1 and every other control
    ''' declared here, not just this form, so a search before renaming or removing a control has to
    ''' cover the whole project.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Because these fields are WithEvents, VB wraps each one in a property: assigning a different
    ''' control to it detaches any Handles-clause handlers from the old control and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Player-one card panels follow the pattern p1k plus the card number, with cards numbered 1 to
    ''' 10. Each card has four side labels named z plus o, l, r or u plus the card name, and two
    ''' picture boxes, p1m and pp1m plus the number.
    ''' </summary>
    Friend WithEvents p1k1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Board cell panels are named x plus a column from 1 to 5, y plus a row from 1 to 4, then pp.
    ''' That gives twenty cells for the five-by-four grid, and the name is the only thing linking a
    ''' panel to its coordinates.
    ''' </summary>
    Friend WithEvents x5y4pp As System.Windows.Forms.Panel
    ''' <summary>
    ''' The cells are declared out of grid order, from x5y4 down to x1y1, so this list gives no
    ''' guide to the layout.
    ''' </summary>
    Friend WithEvents x5y3pp As System.Windows.Forms.Panel
    Friend WithEvents x4y4pp As System.Windows.Forms.Panel
    Friend WithEvents x5y2pp As System.Windows.Forms.Panel
    Friend WithEvents x3y4pp As System.Windows.Forms.Panel
    Friend WithEvents x4y3pp As System.Windows.Forms.Panel
    Friend WithEvents x2y4pp As System.Windows.Forms.Panel
    Friend WithEvents x4y2pp As System.Windows.Forms.Panel
    Friend WithEvents x1y4pp As System.Windows.Forms.Panel
    Friend WithEvents x3y3pp As System.Windows.Forms.Panel
    Friend WithEvents x3y2pp As System.Windows.Forms.Panel
    Friend WithEvents x2y3pp As System.Windows.Forms.Panel
    Friend WithEvents x2y2pp As System.Windows.Forms.Panel
    Friend WithEvents x1y3pp As System.Windows.Forms.Panel
    Friend WithEvents x1y2pp As System.Windows.Forms.Panel
    Friend WithEvents x5y1pp As System.Windows.Forms.Panel
    Friend WithEvents x4y1pp As System.Windows.Forms.Panel
    Friend WithEvents x3y1pp As System.Windows.Forms.Panel
    Friend WithEvents x2y1pp As System.Windows.Forms.Panel
    ''' <summary>
    ''' Together with x5y4pp above, these twenty declarations cover every column 1 to 5 with every
    ''' row 1 to 4 exactly once; x1y1pp is column 1, row 1, the same prefix as the x1y1panel field
    ''' further down.
    ''' </summary>
    Friend WithEvents x1y1pp As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cp1 As System.Windows.Forms.Label
    Friend WithEvents cp2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' pp1m1 and p1m1 are the two picture boxes of card 1, but two buttons are declared between
    ''' them, so declaration order does not group a card's members.
    ''' </summary>
    Friend WithEvents pp1m1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents p1m1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' For player one's card 1 the side labels are zop1k1, zlp1k1, zrp1k1 and zup1k1: z, then the
    ''' side letter, then the panel name p1k1. A built string with the side letter placed after the
    ''' panel name matches no control.
    ''' </summary>
    Friend WithEvents zrp1k1 As System.Windows.Forms.Label
    Friend WithEvents zlp1k1 As System.Windows.Forms.Label
    Friend WithEvents zup1k1 As System.Windows.Forms.Label
    Friend WithEvents zop1k1 As System.Windows.Forms.Label
    ''' <summary>
    ''' p1k2 repeats card 1's set with 2 in place of 1: zup1k2, zop1k2, zrp1k2, zlp1k2, p1m2 and
    ''' pp1m2, six controls beside the panel.
    ''' </summary>
    Friend WithEvents p1k2 As System.Windows.Forms.Panel
    Friend WithEvents zup1k2 As System.Windows.Forms.Label
    Friend WithEvents zop1k2 As System.Windows.Forms.Label
    Friend WithEvents zrp1k2 As System.Windows.Forms.Label
    Friend WithEvents zlp1k2 As System.Windows.Forms.Label
    Friend WithEvents p1m2 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Card 10 has a two-digit number, so taking only the last character of a name such as p1k10
    ''' gives 0 rather than 10; the whole text after k has to be read to get the card number.
    ''' </summary>
    Friend WithEvents p1k10 As System.Windows.Forms.Panel
    Friend WithEvents zup1k10 As System.Windows.Forms.Label
    Friend WithEvents zop1k10 As System.Windows.Forms.Label
    Friend WithEvents zrp1k10 As System.Windows.Forms.Label
    Friend WithEvents zlp1k10 As System.Windows.Forms.Label
    Friend WithEvents p1m10 As System.Windows.Forms.PictureBox
    Friend WithEvents pp1m10 As System.Windows.Forms.PictureBox
    Friend WithEvents p1k9 As System.Windows.Forms.Panel
    Friend WithEvents zup1k9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Player-two members use p2 where player-one members use p1, so the bottom label of player
    ''' two's card 2 is zup2k2, parallel to zup1k2.
    ''' </summary>
    Friend WithEvents zup2k2 As System.Windows.Forms.Label
    Friend WithEvents zop2k2 As System.Windows.Forms.Label
    Friend WithEvents zrp2k2 As System.Windows.Forms.Label
    Friend WithEvents zlp2k2 As System.Windows.Forms.Label
    Friend WithEvents p2m2 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m2 As System.Windows.Forms.PictureBox
    Friend WithEvents p2k1 As System.Windows.Forms.Panel
    Friend WithEvents zup2k1 As System.Windows.Forms.Label
    Friend WithEvents zop2k1 As System.Windows.Forms.Label
    Friend WithEvents zrp2k1 As System.Windows.Forms.Label
    Friend WithEvents zlp2k1 As System.Windows.Forms.Label
    Friend WithEvents p2m1 As System.Windows.Forms.PictureBox
    Friend WithEvents pp2m1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each board cell also has four side labels, the cell name plus zu, zo, zr or zl, and two
    ''' picture boxes, the cell name plus pico or picu. All twenty cells have a full set, so a
    ''' card's four sides and two images can be copied one-to-one onto a cell.
    ''' </summary>
    Friend WithEvents x1y1zu As System.Windows.Forms.Label
    ''' <summary>
    ''' For cell x1y1 the targets are x1y1zo, x1y1zl, x1y1zr and x1y1zu for the four sides, and
    ''' x1y1pico and x1y1picu for the images. On a cell the side letter comes at the end, while on a
    ''' card label such as zop1k1 it comes right after z.
    ''' </summary>
    Friend WithEvents x1y1zo As System.Windows.Forms.Label
    Friend WithEvents x1y1zr As System.Windows.Forms.Label
    Friend WithEvents x1y1zl As System.Windows.Forms.Label
    ''' <summary>
    ''' The two cell picture boxes differ only in a final o or u, the same letters that end the zo
    ''' and zu side labels.
    ''' </summary>
    Friend WithEvents x1y1pico As System.Windows.Forms.PictureBox
    Friend WithEvents x1y1picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each cell group lists its sides as zu, zo, zr, zl, while card groups vary the order; only
    ''' the suffix tells the sides apart.
    ''' </summary>
    Friend WithEvents x1y2zu As System.Windows.Forms.Label
    Friend WithEvents x1y2zo As System.Windows.Forms.Label
    Friend WithEvents x1y2zr As System.Windows.Forms.Label
    Friend WithEvents x1y2zl As System.Windows.Forms.Label
    Friend WithEvents x1y2pico As System.Windows.Forms.PictureBox
    Friend WithEvents x1y2picu As System.Windows.Forms.PictureBox
    Friend WithEvents x2y1zu As System.Windows.Forms.Label
    Friend WithEvents x2y1zo As System.Windows.Forms.Label
    Friend WithEvents x2y1zr As System.Windows.Forms.Label
    Friend WithEvents x2y1zl As System.Windows.Forms.Label
    Friend WithEvents x2y1pico As System.Windows.Forms.PictureBox
    Friend WithEvents x2y1picu As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Twenty timers are declared, the same count as the board cells and as the ti1a to ti20a
    ''' fields. Their names carry only a number, so each timer relates to other members by that
    ''' number alone.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the thread that runs the form's message loop, so a
    ''' Tick handler can change labels and panels directly, but a long handler blocks the window and
    ''' delays every other timer's Tick.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A Windows Forms timer raises no Tick until Enabled is True or Start is called, and Stop or
    ''' Enabled = False halts further Ticks; Interval defaults to 100 milliseconds.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    ''' <summary>
    ''' With twenty timers and twenty cells, a number from 1 to 20 could index either, but no
    ''' declaration here fixes which cell a given timer number goes with.
    ''' </summary>
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The remaining cells' labels and picture boxes follow here in the same six-member pattern,
    ''' grouped per cell but not in grid order.
    ''' </summary>
    Friend WithEvents x5y4zu As System.Windows.Forms.Label
    ''' <summary>
    ''' Using x across and y down, x5y4 is the bottom-right corner: column 5 of 5 and row 4 of 4.
    ''' </summary>
    Friend WithEvents x5y4zo As System.Windows.Forms.Label
    Friend WithEvents x5y4zr As System.Windows.Forms.Label
    Friend WithEvents x5y4zl As System.Windows.Forms.Label
    Friend WithEvents x5y4pico As System.Windows.Forms.PictureBox
    Friend WithEvents x5y4picu As System.Windows.Forms.PictureBox
    Friend WithEvents x5y3zu As System.Windows.Forms.Label
    Friend WithEvents x5y3zo As System.Windows.Forms.Label
    Friend WithEvents x5y3zr As System.Windows.Forms.Label
    Friend WithEvents x5y3zl As System.Windows.Forms.Label
    Friend WithEvents x5y3pico As System.Windows.Forms.PictureBox
    Friend WithEvents x5y3picu As System.Windows.Forms.PictureBox
    Friend WithEvents x4y4zu As System.Windows.Forms.Label
    Friend WithEvents x4y4zo As System.Windows.Forms.Label
    Friend WithEvents x4y4zr As System.Windows.Forms.Label
    Friend WithEvents x4y4zl As System.Windows.Forms.Label
    Friend WithEvents x4y4pico As System.Windows.Forms.PictureBox
    Friend WithEvents x4y4picu As System.Windows.Forms.PictureBox
    Friend WithEvents x5y2zu As System.Windows.Forms.Label
    Friend WithEvents x5y2zo As System.Windows.Forms.Label
    Friend WithEvents x5y2zr As System.Windows.Forms.Label
    Friend WithEvents x5y2zl As System.Windows.Forms.Label
    Friend WithEvents x5y2pico As System.Windows.Forms.PictureBox
    Friend WithEvents x5y2picu As System.Windows.Forms.PictureBox
    Friend WithEvents x3y4zu As System.Windows.Forms.Label
    Friend WithEvents x3y4zo As System.Windows.Forms.Label
    Friend WithEvents x3y4zr As System.Windows.Forms.Label
    Friend WithEvents x3y4zl As System.Windows.Forms.Label
    Friend WithEvents x3y4pico As System.Windows.Forms.PictureBox
    Friend WithEvents x3y4picu As System.Windows.Forms.PictureBox
    Friend WithEvents x4y3zu As System.Windows.Forms.Label
    Friend WithEvents x4y3zo As System.Windows.Forms.Label
    Friend WithEvents x4y3zr As System.Windows.Forms.Label
    Friend WithEvents x4y3zl As System.Windows.Forms.Label
    Friend WithEvents x4y3pico As System.Windows.Forms.PictureBox
    Friend WithEvents x4y3picu As System.Windows.Forms.PictureBox
    Friend WithEvents x2y4zu As System.Windows.Forms.Label
    Friend WithEvents x2y4zo As System.Windows.Forms.Label
    Friend WithEvents x2y4zr As System.Windows.Forms.Label
    Friend WithEvents x2y4zl As System.Windows.Forms.Label
    Friend WithEvents x2y4pico As System.Windows.Forms.PictureBox
    Friend WithEvents x2y4picu As System.Windows.Forms.PictureBox
    Friend WithEvents x4y2zu As System.Windows.Forms.Label
    Friend WithEvents x4y2zo As System.Windows.Forms.Label
    Friend WithEvents x4y2zr As System.Windows.Forms.Label
    Friend WithEvents x4y2zl As System.Windows.Forms.Label
    Friend WithEvents x4y2pico As System.Windows.Forms.PictureBox
    Friend WithEvents x4y2picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' By grid coordinates x1y4 is the bottom-left corner, with neighbours only at x1y3 above and
    ''' x2y4 to the right, so only x1y4zo and x1y4zr point toward another cell.
    ''' </summary>
    Friend WithEvents x1y4zu As System.Windows.Forms.Label
    Friend WithEvents x1y4zo As System.Windows.Forms.Label
    Friend WithEvents x1y4zr As System.Windows.Forms.Label
    Friend WithEvents x1y4zl As System.Windows.Forms.Label
    Friend WithEvents x1y4pico As System.Windows.Forms.PictureBox
    Friend WithEvents x1y4picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' x3y3 is one of six inner cells (columns 2 to 4 times rows 2 to 3). These are the only cells
    ''' with a neighbour on all four sides: for x3y3 they are x3y2 above, x3y4 below, x2y3 left and
    ''' x4y3 right.
    ''' </summary>
    Friend WithEvents x3y3zu As System.Windows.Forms.Label
    Friend WithEvents x3y3zo As System.Windows.Forms.Label
    Friend WithEvents x3y3zr As System.Windows.Forms.Label
    Friend WithEvents x3y3zl As System.Windows.Forms.Label
    Friend WithEvents x3y3pico As System.Windows.Forms.PictureBox
    Friend WithEvents x3y3picu As System.Windows.Forms.PictureBox
    Friend WithEvents x3y2zu As System.Windows.Forms.Label
    Friend WithEvents x3y2zo As System.Windows.Forms.Label
    Friend WithEvents x3y2zr As System.Windows.Forms.Label
    Friend WithEvents x3y2zl As System.Windows.Forms.Label
    Friend WithEvents x3y2pico As System.Windows.Forms.PictureBox
    Friend WithEvents x3y2picu As System.Windows.Forms.PictureBox
    Friend WithEvents x2y3zu As System.Windows.Forms.Label
    Friend WithEvents x2y3zo As System.Windows.Forms.Label
    Friend WithEvents x2y3zr As System.Windows.Forms.Label
    Friend WithEvents x2y3zl As System.Windows.Forms.Label
    Friend WithEvents x2y3pico As System.Windows.Forms.PictureBox
    Friend WithEvents x2y3picu As System.Windows.Forms.PictureBox
    Friend WithEvents x2y2zu As System.Windows.Forms.Label
    Friend WithEvents x2y2zo As System.Windows.Forms.Label
    Friend WithEvents x2y2zr As System.Windows.Forms.Label
    Friend WithEvents x2y2zl As System.Windows.Forms.Label
    Friend WithEvents x2y2pico As System.Windows.Forms.PictureBox
    Friend WithEvents x2y2picu As System.Windows.Forms.PictureBox
    Friend WithEvents x1y3zu As System.Windows.Forms.Label
    Friend WithEvents x1y3zo As System.Windows.Forms.Label
    Friend WithEvents x1y3zr As System.Windows.Forms.Label
    Friend WithEvents x1y3zl As System.Windows.Forms.Label
    Friend WithEvents x1y3pico As System.Windows.Forms.PictureBox
    Friend WithEvents x1y3picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' x5y1 is the top-right corner, with neighbours only at x4y1 to the left and x5y2 below.
    ''' </summary>
    Friend WithEvents x5y1zu As System.Windows.Forms.Label
    Friend WithEvents x5y1zo As System.Windows.Forms.Label
    Friend WithEvents x5y1zr As System.Windows.Forms.Label
    Friend WithEvents x5y1zl As System.Windows.Forms.Label
    Friend WithEvents x5y1pico As System.Windows.Forms.PictureBox
    Friend WithEvents x5y1picu As System.Windows.Forms.PictureBox
    Friend WithEvents x4y1zu As System.Windows.Forms.Label
    Friend WithEvents x4y1zo As System.Windows.Forms.Label
    Friend WithEvents x4y1zr As System.Windows.Forms.Label
    Friend WithEvents x4y1zl As System.Windows.Forms.Label
    Friend WithEvents x4y1pico As System.Windows.Forms.PictureBox
    Friend WithEvents x4y1picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The x3y1 group completes the set: three cells (x1y1, x1y2, x2y1) are declared earlier and
    ''' seventeen in this block, making the twenty the grid needs.
    ''' </summary>
    Friend WithEvents x3y1zu As System.Windows.Forms.Label
    Friend WithEvents x3y1zo As System.Windows.Forms.Label
    Friend WithEvents x3y1zr As System.Windows.Forms.Label
    Friend WithEvents x3y1zl As System.Windows.Forms.Label
    Friend WithEvents x3y1pico As System.Windows.Forms.PictureBox
    Friend WithEvents x3y1picu As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Button6 is declared before Button5; the order of these field declarations sets neither tab
    ''' order nor stacking, which come from each control's TabIndex and the order it is added to its
    ''' parent's Controls.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The declarations after Panel10 run Label34 to Label39 with PictureBox12 and PictureBox13
    ''' between them, in the order four labels, picture box, label, picture box, label. Panel12
    ''' through Panel6 below repeat that order.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel6 to Panel10 and Panel12 to Panel15 each group six labels with two picture boxes. That
    ''' is two labels more than a card panel, so a loop written for card panels will not fit them
    ''' unchanged.
    ''' </summary>
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label46 and Label47 sit before Panel10, so the labels after Panel12 (Label40 to Label45) are
    ''' followed by Label48 after Panel13; a label's number cannot be computed from its panel's
    ''' number.
    ''' </summary>
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' After Panel8 the labels are Label18 to Label21, then Label26 and Label27, while Label22 to
    ''' Label25 are declared near Panel10, so a loop stepping label numbers in order would mix these
    ''' groups.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' After Panel6 the labels are Label3, Label4 and Label8 to Label11; Label5 and Label6 are
    ''' skipped here and declared earlier, beside cp1 and cp2.
    ''' </summary>
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Button1 to Button8 are each declared exactly once, though not in numeric order.
    ''' </summary>
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label70 is the highest label number, and each of Label1 to Label70 is declared exactly once;
    ''' PictureBox1 to PictureBox24 likewise appear once each.
    ''' </summary>
    Friend WithEvents Label70 As System.Windows.Forms.Label

    ''' <summary>
    ''' At class level, Dim declares a Private field. None of these five have initializers, so
    ''' players starts False, karte and brett start at 0, effect starts False, and img is Nothing
    ''' until something assigns it.
    ''' </summary>
    Dim players As Boolean : Dim karte As Integer : Dim brett As Integer : Dim effect As Boolean : Dim img As Image
    ''' <summary>
    ''' zo, zl, zr and zu all start at 0. Their letters match the side suffixes of the z labels on
    ''' cards and cells.
    ''' </summary>
    Private zo As Integer 'hohe(obere) koordinate 
    ''' <summary>
    ''' As Private Integer fields, zo, zl, zr and zu hold whole numbers from -2,147,483,648 to
    ''' 2,147,483,647, and only code inside spiel can read or change them.
    ''' </summary>
    Private zl As Integer 'linke koordinate
    Private zr As Integer 'rechte koordinate
    ''' <summary>
    ''' These four are numbers while the matching side labels hold text, so they are separate
    ''' copies: setting zo changes no label, and editing a label's Text leaves zo unchanged.
    ''' </summary>
    Private zu As Integer 'tiefere(untere) koordinate 
    ''' <summary>
    ''' There is one Integer per board cell, named like the cell panels and laid out one grid row
    ''' per line, with x from 1 to 5 across and y from 1 to 4 down. All twenty start at 0 when the
    ''' form is created.
    ''' </summary>
    Private x1y1panel As Integer : Private x2y1panel As Integer : Private x3y1panel As Integer : Private x4y1panel As Integer : Private x5y1panel As Integer
    ''' <summary>
    ''' Row 2 runs from x1y2panel to x5y2panel. Column 3, row 2 thus pairs x3y2panel with the panel
    ''' x3y2pp and the controls x3y2zo, x3y2zl, x3y2zr, x3y2zu, x3y2pico and x3y2picu, eight members
    ''' sharing one prefix that all have to change together if the cell is renamed.
    ''' </summary>
    Private x1y2panel As Integer : Private x2y2panel As Integer : Private x3y2panel As Integer : Private x4y2panel As Integer : Private x5y2panel As Integer
    Private x1y3panel As Integer : Private x2y3panel As Integer : Private x3y3panel As Integer : Private x4y3panel As Integer : Private x5y3panel As Integer
    ''' <summary>
    ''' x5y4panel, the last field of row 4, belongs to the bottom-right cell. No x6 or y5 field
    ''' exists, so a column outside 1 to 5 or a row outside 1 to 4 has no field to map to.
    ''' </summary>
    Private x1y4panel As Integer : Private x2y4panel As Integer : Private x3y4panel As Integer : Private x4y4panel As Integer : Private x5y4panel As Integer
    ''' <summary>
    ''' There are twenty Integer fields, ti1a to ti20a, numbered like Timer1 to Timer20. All start
    ''' at 0 when the form is created, and nothing in this declaration resets them between games.
    ''' </summary>
    Private ti1a As Integer : Private ti2a As Integer : Private ti3a As Integer : Private ti4a As Integer : Private ti5a As Integer : Private ti6a As Integer
    ''' <summary>
    ''' If a ti field is increased past 2,147,483,647, VB raises OverflowException, because integer
    ''' overflow checks are on by default; at one step per 100-millisecond Tick that takes about 6.8
    ''' years.
    ''' </summary>
    Private ti7a As Integer : Private ti8a As Integer : Private ti9a As Integer : Private ti10a As Integer : Private ti11a As Integer : Private ti12a As Integer
    Private ti13a As Integer : Private ti14a As Integer : Private ti15a As Integer : Private ti16a As Integer : Private ti17a As Integer : Private ti18a As Integer
    ''' <summary>
    ''' These are separate fields rather than an array, so a number held in a variable cannot select
    ''' one of ti1a to ti20a directly; picking one by number takes a Select Case or a similar branch
    ''' with twenty arms, or reflection.
    ''' </summary>
    Private ti19a As Integer : Private ti20a As Integer
End Class
