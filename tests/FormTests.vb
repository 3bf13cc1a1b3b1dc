' The jobs that need no order server, through the real Form1.
Public Class FormTests
    Inherits Ui

    ' Puts a product in the pdt fields as a lookup would.
    Private Sub Product(price As String, qty As String, Optional moq As String = "1")
        ' Qty is typed last, after price and MOQ. LineTotalFollowsQty reads the line total
        ' TextBox208 right after this call, so the form is expected to recompute that total when
        ' the qty changes.
        Type("TextBox201", "690001")
        Type("TextBox202", "A-1")
        Type("TextBox203", "Chair")
        Type("TextBox206", price)
        Type("TextBox209", moq)
        Type("TextBox207", qty)
    End Sub

    Private Function Lines() As ListView
        Return CType(Ctl("ListView1"), ListView)
    End Function

    ''' <summary>
    ''' The four tab captions must appear in this order; later tests use index 1 for the customer
    ''' tab "ctm".
    ''' </summary>
    <Fact> Sub OpensWithFourTabs()
        Dim tabs = CType(Ctl("TabControl1"), TabControl).TabPages.Cast(Of TabPage)().Select(Function(p) p.Text)
        Assert.Equal({"LOAD", "ctm", "pdt", "ord"}, tabs)
        Assert.True(Form.Visible)
    End Sub

    <Fact> Sub StartListensAndStopEnds()
        Click("Button4")
        Assert.Equal("127.0.0.1", Text("TextBox3"))
        Assert.True(Pump(AddressOf Listening))
        Click("Button5")
        Assert.True(Pump(Function() Not Listening()))
        Click("Button4")
        Assert.True(Pump(AddressOf Listening))
        Click("Button5")
    End Sub

    ''' <summary>
    ''' Button2 must dispose the form and also release port 1024. The port is checked only after the
    ''' close.
    ''' </summary>
    <Fact> Sub QuitClosesAndStopsListening()
        Click("Button4")
        Assert.True(Pump(AddressOf Listening))
        Click("Button2")
        Assert.True(Form.IsDisposed)
        Assert.True(Pump(Function() Not Listening()))
    End Sub

    ''' <summary>
    ''' TextBox101 to TextBox111 are the eleven customer fields that Button6 must blank.
    ''' </summary>
    <Fact> Sub CleanEmptiesCustomerFields()
        For i = 101 To 111
            Type("TextBox" & i, "x" & i)
        Next
        Click("Button6")
        For i = 101 To 111
            Assert.Equal("", Text("TextBox" & i))
        Next
    End Sub

    ''' <summary>
    ''' 12.5 × 4 = 50.
    ''' </summary>
    <Fact> Sub LineTotalFollowsQty()
        Product("12.5", "4")
        Assert.Equal("50", Text("TextBox208"))
    End Sub

    ''' <summary>
    ''' Qty 5 meets MOQ 2, so the line is taken. Collection and size were never typed, so their
    ''' columns stay empty. Subtotal 300 × 5 = 1500 is below the first discount tier, so the
    ''' discount is 0.
    ''' </summary>
    <Fact> Sub OrderAddsLineAndClearsProduct()
        Product("300", "5", "2")
        Click("Button7")
        Assert.Equal({"A-1", "Chair", "", "", "300", "5", "1500", "690001"}, Lines().Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        Assert.Equal({"1500", "0", "1500"}, {Text("TextBox302"), Text("TextBox303"), Text("TextBox304")})
        For Each name In {"TextBox201", "TextBox202", "TextBox203", "TextBox206", "TextBox207", "TextBox208", "TextBox209"}
            Assert.Equal("", Text(name))
        Next
        Assert.NotNull(CType(Ctl("PictureBox3"), PictureBox).Image)
    End Sub

    ''' <summary>
    ''' Enter in the qty box (char 13, raised through OnKeyPress) must add the line as Button7 does:
    ''' 10 × 3 = 30.
    ''' </summary>
    <Fact> Sub EnterInQtyOrdersToo()
        Product("10", "3")
        Enter("TextBox207")
        Assert.Equal(1, Lines().Items.Count)
        Assert.Equal("30", Text("TextBox302"))
    End Sub

    ''' <summary>
    ''' Qty 3 is below MOQ 6, so both Button7 and Enter refuse and show the same message twice.
    ''' Button14 takes the line anyway: 10 × 3 = 30.
    ''' </summary>
    <Fact> Sub OrderRefusesQtyBelowMoqButLowTakesIt()
        Product("10", "3", "6")
        Click("Button7")
        Enter("TextBox207")
        Assert.Equal({"wrong!MOQ>PTY", "wrong!MOQ>PTY"}, Messages)
        Assert.Equal(0, Lines().Items.Count)
        Click("Button14")
        Assert.Equal(1, Lines().Items.Count)
        Assert.Equal("30", Text("TextBox304"))
    End Sub

    ''' <summary>
    ''' Qty is 1, so the price is the subtotal. The cases sit on the tier edges: 99999 gets no
    ''' discount, 100000 gets 5%, 250000 gets 10% and 500000 gets 15%.
    ''' </summary>
    <Theory>
    <InlineData("99999", "0", "99999")>
    <InlineData("100000", "-5000", "95000")>
    <InlineData("250000", "-25000", "225000")>
    <InlineData("500000", "-75000", "425000")>
    Sub DiscountTiers(subTotal As String, discount As String, total As String)
        Product(subTotal, "1")
        Click("Button7")
        Assert.Equal({subTotal, discount, total}, {Text("TextBox302"), Text("TextBox303"), Text("TextBox304")})
    End Sub

    <Fact> Sub DelRemovesSelectedLineOrAsks()
        Click("Button8")
        Assert.Equal({"Please select the products "}, Messages)
        Product("100000", "1")
        Click("Button7")
        Product("50", "2")
        Click("Button7")
        Lines().Items(0).Selected = True
        Click("Button8")
        Assert.Equal(1, Lines().Items.Count)
        Assert.Equal({"100", "0", "100"}, {Text("TextBox302"), Text("TextBox303"), Text("TextBox304")})
    End Sub

    ''' <summary>
    ''' Subtotal 80 × 10 = 800. A typed discount of 30 gives 800 − 30 = 770.
    ''' </summary>
    <Fact> Sub DiscountChangesTotal()
        Product("80", "10")
        Click("Button7")
        Type("TextBox303", "30")
        Assert.Equal("770", Text("TextBox304"))
    End Sub

    ''' <summary>
    ''' Button9 asks first. Button13 keeps the order and hides Button11. Button11 clears the
    ''' customer, the lines and the totals, then returns to the customer tab.
    ''' </summary>
    <Fact> Sub NewClearsAllOrKeepsOrder()
        Type("TextBox102", "Acme")
        Product("10", "2")
        Click("Button7")
        Click("Button9")
        Click("Button13")
        Assert.Equal(1, Lines().Items.Count)
        Assert.False(Ctl("Button11").Visible)
        Click("Button9")
        Click("Button11")
        Assert.Equal(0, Lines().Items.Count)
        Assert.Equal({"", "", ""}, {Text("TextBox102"), Text("TextBox302"), Text("TextBox304")})
        Assert.Equal(1, CType(Ctl("TabControl1"), TabControl).SelectedIndex)
    End Sub
End Class
