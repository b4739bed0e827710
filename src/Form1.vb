''' <summary>
''' Main and only window. Each tile is a designer Button that shows the atomic number and symbol on
''' two lines, separated by CR LF. The full name exists only in that button's Click handler below.
''' The tile text and the name live in two files and must be edited together. A new tile needs three
''' things: a Button in the designer, its WithEvents field, and a handler here with a Handles
''' clause. Without the Handles clause, clicking the tile does nothing and nothing reports the
''' omission.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Nothing is set up at load. TextBox1 stays empty until the first tile is clicked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each handler is bound to its tile through the Handles clause on the WithEvents field.
    ''' Neither the method name nor its position in this file matters. The N in ButtonN says nothing
    ''' about the element: Button96 is the tile labelled 3 Li.
    ''' </summary>
    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click

        ' The assignment replaces everything in TextBox1, including anything the pupil typed
        ' there. After a click, the box holds exactly one name. The parentheses around the literal
        ' have no effect.
        TextBox1.Text = ("Lithium")
    End Sub

    ''' <summary>
    ''' The handlers below are loosely grouped by row of the table rather than by button number, and
    ''' several rows run right to left. None of that ordering changes behaviour; it only helps a
    ''' reader scanning for one element.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

        ' Every handler has this one-statement shape: a string literal assigned to TextBox1.Text.
        ' The sender and e arguments are never read, so each method serves exactly the one tile
        ' its Handles clause names.
        TextBox1.Text = ("Beryllium")
    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.Click

        ' Trace of one click: the tile whose field is Button97 raises Button97.Click, the runtime
        ' calls this method, and TextBox1 then shows Sodium, whatever it showed before.
        TextBox1.Text = ("Sodium")
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

        ' This literal is the only place the element's name is spelled. The tile itself carries
        ' just number and symbol, so nothing compares the two and a misspelling here appears on
        ' screen unchecked.
        TextBox1.Text = ("Magnesium")
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click

        ' Click handlers run one at a time on the UI thread, so two quick clicks never mix. The
        ' second handler's assignment runs last and its name is the one left in the box.
        TextBox1.Text = ("Calcium")
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click

        ' Scandium to Zinc are handled by Button43, 45, 47, 49, 51 and then 65 to 69. The jump
        ' from 51 to 65 in one row shows why a tile's button must be looked up rather than
        ' inferred from its neighbours.
        TextBox1.Text = ("Scandium")
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click

        TextBox1.Text = ("Titanium")
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click

        TextBox1.Text = ("Vanadium")
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click

        TextBox1.Text = ("Chromium")
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click

        TextBox1.Text = ("Manganese")
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click

        ' If the designer field named in a Handles clause is deleted, the clause no longer refers
        ' to a WithEvents variable and the project will not compile until the clause or the method
        ' is removed.
        TextBox1.Text = ("Iron")
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click

        TextBox1.Text = ("Cobalt")
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click

        TextBox1.Text = ("Nickel")
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click

        TextBox1.Text = ("Copper")
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click

        TextBox1.Text = ("Zinc")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' Button8 to Button11, 13 and 14 cover Gallium to Krypton. Button12, the gap in that run,
        ' is handled much further down and shows Hydrogen.
        TextBox1.Text = ("Gallium")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        TextBox1.Text = ("Germanium")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        TextBox1.Text = ("Arsenic")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        TextBox1.Text = ("Selenium")
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        TextBox1.Text = ("Bromine")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        TextBox1.Text = ("Krypton")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        ' The name is spelled Aluminium here, as are Sulphur and Caesium below. A text search for
        ' the other common spellings will not find these handlers.
        TextBox1.Text = ("Aluminium")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        TextBox1.Text = ("Silicon")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        TextBox1.Text = ("Phosphorus")
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        TextBox1.Text = ("Sulphur")
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

        TextBox1.Text = ("Chlorine")
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click

        ' From Argon the handlers step back into row two and walk it right to left: Neon,
        ' Fluorine, Oxygen, Nitrogen, Carbon, Boron. The button numbers in that stretch are 92,
        ' 18, 93, 94, 95, 116 and 117, in no numeric order.
        TextBox1.Text = ("Argon")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        TextBox1.Text = ("Neon")
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click

        TextBox1.Text = ("Fluorine")
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click

        TextBox1.Text = ("Oxygen")
    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click

        TextBox1.Text = ("Nitrogen")
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.Click

        TextBox1.Text = ("Carbon")
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.Click

        TextBox1.Text = ("Boron")
    End Sub

    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click

        ' Rubidium opens the row-five stretch. Its Strontium and Yttrium neighbours follow, then
        ' the handlers switch to rows six and seven before the rest of row five appears.
        TextBox1.Text = ("Rubidium")
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click

        TextBox1.Text = ("Strontium")
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click

        TextBox1.Text = ("Yttrium")
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        ' This passage goes from Francium up the columns: Radium, Actinium, then Lanthanum,
        ' Barium, Caesium. It then moves through the transition metals two rows at a time, pairing
        ' Hafnium with Zirconium, Tantalum with Niobium, and so on.
        TextBox1.Text = ("Francium")
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click

        TextBox1.Text = ("Radium")
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click

        TextBox1.Text = ("Actinium")
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click

        TextBox1.Text = ("Lanthanum")
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click

        TextBox1.Text = ("Barium")
    End Sub

    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.Click

        TextBox1.Text = ("Caesium")
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click

        TextBox1.Text = ("Hafnium")
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

        TextBox1.Text = ("Zirconium")
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click

        TextBox1.Text = ("Tantalum")
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click

        TextBox1.Text = ("Niobium")
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click

        ' Because the assignment is unconditional, clicking the same tile twice has no visible
        ' effect beyond the first click. The box already holds this exact text.
        TextBox1.Text = ("Tungsten")
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click

        TextBox1.Text = ("Molybdenum")
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click

        TextBox1.Text = ("Rhenium")
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click

        ' The lower member of each column pair comes second in this part, for example Tungsten
        ' then Molybdenum, Rhenium then Technetium. The pattern breaks at Osmium, which is
        ' followed by Ruthenium, Iridium, Platinum and Gold with no row-five partners.
        TextBox1.Text = ("Technetium")
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click

        TextBox1.Text = ("Osmium")
    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click

        TextBox1.Text = ("Ruthenium")
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click

        TextBox1.Text = ("Iridium")
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click

        TextBox1.Text = ("Platinum")
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click

        TextBox1.Text = ("Gold")
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click

        ' Mercury ends the row-six transition run. The row-five partners skipped above, from
        ' Rhodium to Cadmium, appear later at the end of a right-to-left pass.
        TextBox1.Text = ("Mercury")
    End Sub

    ''' <summary>
    ''' Button numbers follow the order the designer created the controls, not atomic number.
    ''' Button1 is the tile labelled 81 Tl. To find the handler for a tile, search for the button's
    ''' name in the designer file rather than counting.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        TextBox1.Text = ("Thallium")
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click

        ' From Thallium the handlers run right along row six to Radon, then left along row five
        ' from Xenon back to Rhodium. The button numbers count up from 1 through most of that
        ' path, which matches designer creation order rather than atomic number.
        TextBox1.Text = ("Lead")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click

        TextBox1.Text = ("Bismuth")
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click

        TextBox1.Text = ("Polonium")
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        TextBox1.Text = ("Astatine")
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        TextBox1.Text = ("Radon")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Button2 is the tile whose click shows Xenon. A low button number marks an early-created
        ' control, not an early element.
        TextBox1.Text = ("Xenon")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        TextBox1.Text = ("Iodine")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        TextBox1.Text = ("Tellurium")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        TextBox1.Text = ("Antimony")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' The literal can be any length. Tin, the shortest name here, and Praseodymium, the
        ' longest, both replace the whole box in the same way.
        TextBox1.Text = ("Tin")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        TextBox1.Text = ("Indium")
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click

        TextBox1.Text = ("Cadmium")
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click

        TextBox1.Text = ("Silver")
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click

        TextBox1.Text = ("Palladium")
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click

        TextBox1.Text = ("Rhodium")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click

        ' The two lower rows are interleaved at first: Cerium, Thorium, then Praseodymium onwards.
        ' The rest of the lanthanides run to Lutetium before the actinides are visited from
        ' Lawrencium back to Protactinium.
        TextBox1.Text = ("Cerium")
    End Sub

    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click

        ' Button115 lies outside the run of numbers used by the nearby lanthanide handlers, 27 to
        ' 37. That again shows the number carries no position on the grid.
        TextBox1.Text = ("Thorium")
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click

        TextBox1.Text = ("Praseodymium")
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click

        TextBox1.Text = ("Neodymium")
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click

        TextBox1.Text = ("Promethium")
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click

        TextBox1.Text = ("Samarium")
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        TextBox1.Text = ("Europium")
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click

        TextBox1.Text = ("Gadolinium")
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        ' Terbium's handler uses Button37, while Dysprosium to Ytterbium use Button102 to
        ' Button106 and Lutetium uses Button101. A tile added between two existing ones gets
        ' whatever number the designer assigns next.
        TextBox1.Text = ("Terbium")
    End Sub

    Private Sub Button102_Click(sender As Object, e As EventArgs) Handles Button102.Click

        TextBox1.Text = ("Dysprosium")
    End Sub

    Private Sub Button103_Click(sender As Object, e As EventArgs) Handles Button103.Click

        TextBox1.Text = ("Holmium")
    End Sub

    Private Sub Button104_Click(sender As Object, e As EventArgs) Handles Button104.Click

        TextBox1.Text = ("Erbium")
    End Sub

    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click

        TextBox1.Text = ("Thulium")
    End Sub

    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click

        TextBox1.Text = ("Ytterbium")
    End Sub

    Private Sub Button101_Click(sender As Object, e As EventArgs) Handles Button101.Click

        ' Lutetium closes the lanthanide pass. The next handler jumps to the end of the actinide
        ' row and works backwards.
        TextBox1.Text = ("Lutetium")
    End Sub

    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click

        ' Lawrencium, Nobelium, then Mendelevium down to Berkelium use Button113, 107 and then 112
        ' down to 108. This is another place where descending element order and button order only
        ' partly agree.
        TextBox1.Text = ("Lawrencium")
    End Sub

    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.Click

        TextBox1.Text = ("Nobelium")
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click

        TextBox1.Text = ("Mendelevium")
    End Sub

    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click

        TextBox1.Text = ("Fermium")
    End Sub

    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.Click

        TextBox1.Text = ("Einsteinium")
    End Sub

    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.Click

        TextBox1.Text = ("Californium")
    End Sub

    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.Click

        TextBox1.Text = ("Berkelium")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        ' Curium to Protactinium use buttons from the low thirties and twenties plus Button114.
        ' Matching any of these to a tile again means searching the designer file for the field
        ' name.
        TextBox1.Text = ("Curium")
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click

        TextBox1.Text = ("Americium")
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        TextBox1.Text = ("Plutonium")
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click

        TextBox1.Text = ("Neptunium")
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click

        TextBox1.Text = ("Uranium")
    End Sub

    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.Click

        TextBox1.Text = ("Protactinium")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' Hydrogen and Helium appear last among the element rows even though they are the first
        ' two elements. Moving handlers around in this file is harmless because each Handles
        ' clause, not position, makes the connection.
        TextBox1.Text = ("Hydrogen")
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.Click

        ' Button118 is the highest button number handled in this file. The numbering has gaps, so
        ' that number is not a count of tiles.
        TextBox1.Text = ("Helium")
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click

        TextBox1.Text = ("Beryllium")
    End Sub

    ''' <summary>
    ''' Nothing here catches a failure from Process.Start. If no program is registered to open the
    ''' link, the exception reaches the UI thread from inside this click.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The address opened is this literal. The LinkLabel's Text is only a caption, so changing
        ' the caption does not change the destination. The URL is passed to whatever program the
        ' shell has registered for http links.
        System.Diagnostics.Process.Start("http://www.bluebird-tutorials.example")
    End Sub

    ''' <summary>
    ''' This handler sits after the link handler, apart from Calcium and the rest of row four near
    ''' the top. It still runs for its tile because the Handles clause alone makes the connection.
    ''' </summary>
    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click

        ' As in every other tile handler, nothing is appended or formatted. After this click the
        ' box holds only Potassium, whatever the pupil or an earlier click left there.
        TextBox1.Text = ("Potassium")
    End Sub
End Class
