Imports Xunit

''' <summary>006 Collate, 014 DessinerGraphique1, 016 frmArrayInput, 017 GraphicsExample, 018 NewPrices.</summary>
Public Class SimpleProgramsTests

    ''' <summary>
    ''' Formats with the current culture's currency format, so the expected texts match what the
    ''' forms show under that same culture. No currency symbol or separator is fixed in the test.
    ''' </summary>
    Private Shared Function Money(value As Decimal) As String
        Return Format(value, "currency")
    End Function

    <Fact>
    Public Sub Collate_writes_the_256_characters_to_the_debug_output()
        ' In .NET Framework, Debug and Trace share one listener collection. A listener added here
        ' therefore captures the lines the form writes while it loads.
        Dim output As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(output)
        Trace.Listeners.Add(listener)
        Try
            Using form As New Collate.frmCollate()
                form.Show()
            End Using
        Finally
            ' The listener is removed in Finally so that a failure in Show does not leave it
            ' writing into this test's StringWriter during later tests.
            Trace.Listeners.Remove(listener)
        End Try
        Dim nl = Environment.NewLine
        ' The newlines on both sides require "@", "A" and "B" each on a line of its own, one after
        ' another in character-code order.
        Assert.Contains(nl & "@" & nl & "A" & nl & "B" & nl, output.ToString())
        ' The output must close with character codes 254 and then 255, each followed by a newline.
        Assert.EndsWith(Chr(254) & nl & Chr(255) & nl, output.ToString())
    End Sub

    <Fact>
    Public Sub DessinerGraphique1_draws_the_ellipse_rectangle_and_text_after_the_click()
        Using form As New DessinerGraphique1.Form1()
            form.Show()
            ' Before the click there is no blue pixel, so any blue counted afterwards comes from
            ' the click alone.
            Assert.Equal(0, CountColor(Grab(form), Color.Blue))
            form.ButtonDessiner.PerformClick()
            Dim shot = Grab(form)
            ' These are thresholds, not exact figures: they require a large blue area and some
            ' red. A shape's exact size or position can change without failing the test.
            Assert.True(CountColor(shot, Color.Blue) > 1000)
            Assert.True(CountColor(shot, Color.Red) > 50)
        End Using
    End Sub

    <Fact>
    Public Sub ArrayInput_loads_displays_sums_averages_finds_the_max_and_clears()
        InFreshFolder("016_frmArrayInput/src/Prices.txt")
        Using form As New frmArrayInput.frmArrayInput()
            form.Show()
            form.btnDisplay.PerformClick()
            ' The five prices sum to 11 and average 11 / 5 = 2.2. The largest, 4.25, is not the
            ' last value, so a max that only kept the last value would fail here.
            Assert.Equal({Money(1.5D), Money(2D), Money(2.5D), Money(4.25D), Money(0.75D)}, form.lstPrices.Items.Cast(Of String)())
            form.btnSumAverage.PerformClick()
            Assert.Equal(Money(11D), form.txtSum.Text)
            Assert.Equal(Money(2.2D), form.txtAverage.Text)
            form.btnMaxPrice.PerformClick()
            Assert.Equal(Money(4.25D), form.txtMaxPrice.Text)
            form.btnClear.PerformClick()
            Assert.Equal(0, form.lstPrices.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ArrayInput_with_an_empty_price_file_has_no_values_to_average_or_compare()
        Dim folder = InFreshFolder()
        ' An empty Prices.txt is written into the folder that InFreshFolder returns, so the form
        ' loads no prices at all.
        IO.File.WriteAllText(IO.Path.Combine(folder, "Prices.txt"), "")
        Using form As New frmArrayInput.frmArrayInput()
            form.Show()
            ' Dialogs.Run returns the text of each message the action shows. Exactly one message
            ' is expected, and no sum is written.
            Dim shown = Dialogs.Run(Sub() form.btnSumAverage.PerformClick())
            Assert.Equal({"No values to average!"}, shown)
            Assert.Equal("", form.txtSum.Text)
            Assert.Equal({"No values to compare!"}, Dialogs.Run(Sub() form.btnMaxPrice.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ArrayInput_loads_a_price_file_of_more_than_26_prices()
        Dim folder = InFreshFolder()
        ' Thirty lines, 1 to 30, go past 26 entries. All 30 must be listed, and the max must be
        ' 30, the last value read.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Prices.txt"), Enumerable.Range(1, 30).Select(Function(n) CStr(n)))
        Using form As New frmArrayInput.frmArrayInput()
            form.Show()
            form.btnDisplay.PerformClick()
            Assert.Equal(30, form.lstPrices.Items.Count)
            form.btnMaxPrice.PerformClick()
            Assert.Equal(Money(30D), form.txtMaxPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GraphicsExample_draws_each_shape_on_the_panel_and_clears_it()
        Using form As New GraphicsExample.Form1()
            form.Show()
            Dim panel = form.pnlGraphicsDisplay
            ' Each shape is checked against an empty panel: zero red before the rectangle, and
            ' zero again after Clear, shows that Clear wipes what was drawn.
            Assert.Equal(0, CountColor(Grab(panel), Color.Red))
            form.mnuGraphicsRectangle.PerformClick()
            Assert.True(CountColor(Grab(panel), Color.Red) >= 990)
            form.btnClear.PerformClick()
            Assert.Equal(0, CountColor(Grab(panel), Color.Red))
            form.mnuGraphicsCircle.PerformClick()
            Assert.True(CountColor(Grab(panel), Color.Blue) > 7000)
            ' Clearing before the polygon matters because the circle is also blue and could cover
            ' the probed pixel.
            form.btnClear.PerformClick()
            form.mnuGraphicsPolygon.PerformClick()
            Dim shot = Grab(panel)
            ' One pixel inside the polygon must be blue and one further out must not be. This pins
            ' the shape's position more tightly than a pixel count would.
            Assert.Equal(Color.Blue.ToArgb(), shot.GetPixel(92, 130).ToArgb())
            Assert.NotEqual(Color.Blue.ToArgb(), shot.GetPixel(250, 250).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub NewPrices_loads_displays_sorts_reverses_adds_deletes_and_clears()
        InFreshFolder("018_NewPrices/src/Prices.txt")
        Using form As New NewPrices.frmPriceArrayList()
            form.Show()
            Dim listed = Function() form.lstPrices.Items.Cast(Of String)().ToArray()
            form.btnDisplay.PerformClick()
            ' Prices keep the file's order until sorted. Sort gives ascending order, and Reverse
            ' then gives descending order.
            Assert.Equal({Money(3.25D), Money(1.5D), Money(7D), Money(2.75D)}, listed())
            form.btnSort.PerformClick()
            Assert.Equal({Money(1.5D), Money(2.75D), Money(3.25D), Money(7D)}, listed())
            form.btnReverse.PerformClick()
            Assert.Equal({Money(7D), Money(3.25D), Money(2.75D), Money(1.5D)}, listed())
            ' The second argument answers the input box. The only message text recorded is the add
            ' prompt.
            Dim shown = Dialogs.Run(Sub() form.btnAdd.PerformClick(), "5")
            Assert.Equal({"Input price to be added."}, shown)
            Dialogs.Run(Sub() form.btnDelete.PerformClick(), "3.25")
            form.btnDisplay.PerformClick()
            ' The 5 is appended after the reversed list, and deleting 3.25 removes only that value
            ' without reordering the rest: 7, 2.75, 1.5, 5.
            Assert.Equal({Money(7D), Money(2.75D), Money(1.5D), Money(5D)}, listed())
            ' Deleting 9.99, a price not in the list, must leave the four prices alone, as the
            ' count checked below shows.
            Dialogs.Run(Sub() form.btnDelete.PerformClick(), "9.99")
            ' Cancel, or text that is not a price, changes nothing.
            Dialogs.Run(Sub() form.btnAdd.PerformClick(), "abc")
            Dialogs.Run(Sub() form.btnDelete.PerformClick(), New String() {Nothing})
            form.btnDisplay.PerformClick()
            Assert.Equal(4, listed().Length)
            ' Clearing the display empties only the list box. btnClear then empties the stored
            ' prices, so Display shows nothing until Load rereads the file's four prices.
            form.btnClrDisplay.PerformClick()
            Assert.Empty(listed())
            form.btnClear.PerformClick()
            form.btnDisplay.PerformClick()
            Assert.Empty(listed())
            form.btnLoad.PerformClick()
            form.btnDisplay.PerformClick()
            Assert.Equal(4, listed().Length)
        End Using
    End Sub

End Class
