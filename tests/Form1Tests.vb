''' <summary>
''' Checks Form1's startup role, icon, banner size, its 104 element tiles and its link label through
''' xUnit facts and one theory. Each test builds its own Form1 in a Using block and reaches controls
''' by their designer names through the Controls collection. No state is shared between tests, so
''' they can run in any order.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartRunsForm1WithItsIconAndBanner()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using form As New Form1()
            Assert.NotNull(form.Icon)
            Dim banner = CType(form.Controls("PictureBox1"), PictureBox).Image
            Assert.Equal(New Drawing.Size(468, 61), banner.Size)
        End Using
    End Sub

    <Fact>
    Public Sub EveryTileReplacesTheGuessWithItsName()
        Using form As New Form1()
            ' The form is shown because PerformClick raises Click only on a control that can be
            ' selected, and hidden controls cannot be.
            form.Show()
            Dim box = form.Controls("TextBox1")
            Dim tiles = form.Controls.OfType(Of Button)().ToList()
            Assert.Equal(104, tiles.Count)
            For Each tile In tiles
                ' The text is reset before every click, so a tile that leaves the box untouched
                ' still fails the check on the next line.
                box.Text = "my guess"
                tile.PerformClick()
                Assert.False(box.Text = "my guess" OrElse box.Text = "", tile.Name & " shows no name")
            Next
            CType(form.Controls("Button96"), Button).PerformClick()
            Assert.Equal("Lithium", box.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Button75", "77", "Ir", "Iridium")>
    <InlineData("Button20", "17", "Cl", "Chlorine")>
    <InlineData("Button3", "53", "I", "Iodine")>
    <InlineData("Button7", "49", "In", "Indium")>
    <InlineData("Button71", "45", "Rh", "Rhodium")>
    Public Sub TileShowsItsNumberAndSymbolAndClickShowsItsName(tileName As String, number As String, symbol As String, name As String)
        Using form As New Form1()
            form.Show()
            Dim tile = CType(form.Controls(tileName), Button)
            Assert.Equal(number & vbCrLf & symbol, tile.Text)
            tile.PerformClick()
            Assert.Equal(name, form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkClickHandsTheUrlToProcessStart()
        Using form As New Form1()
            Dim link = CType(form.Controls("LinkLabel1"), LinkLabel)
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' Invoke wraps any exception thrown by OnLinkClicked in a TargetInvocationException,
            ' so the check must look at the inner exception.
            Dim thrown = Assert.Throws(Of Reflection.TargetInvocationException)(
                Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
            Assert.IsType(Of ComponentModel.Win32Exception)(thrown.InnerException)
        End Using
    End Sub
End Class
