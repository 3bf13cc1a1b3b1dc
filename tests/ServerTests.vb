' The jobs that ask the order server, through the real Form1 against the running stand-in,
' whose data folder run.sh names in ORDER_DATA.
Public Class ServerTests
    Inherits Ui

    Public Sub New()
        Click("Button4")
        Pump(AddressOf Listening)
    End Sub

    ''' <summary>
    ''' Messages is filled by Ui's timer as boxes appear, so the text is awaited rather than read at
    ''' once.
    ''' </summary>
    Private Function Shows(message As String) As Boolean
        Return Pump(Function() Messages.Contains(message))
    End Function

    Private Sub LogIn(name As String, password As String)
        Type("TextBox4", name)
        Type("TextBox5", password)
        Click("Button1")
    End Sub

    ''' <summary>
    ''' Enter on the barcode sends a lookup. The reply arrives asynchronously, so qty is typed only
    ''' once the item # has been filled in.
    ''' </summary>
    Private Sub Order(barcode As String, qty As String)
        Type("TextBox201", barcode)
        Enter("TextBox201")
        Assert.True(Pump(Function() Text("TextBox202") <> ""))
        Type("TextBox207", qty)
        Click("Button7")
    End Sub

    ''' <summary>
    ''' The user anna/secret comes from users.tsv in the data folder.
    ''' </summary>
    <Fact> Sub LogInOpensCustomerTab()
        LogIn("anna", "secret")
        Assert.True(Pump(Function() CType(Ctl("TabControl1"), TabControl).SelectedIndex = 1))
    End Sub

    <Fact> Sub LogInRefusesWrongPasswordAndUnknownUser()
        LogIn("anna", "wrong")
        Assert.True(Shows("Password error"))
        LogIn("nobody", "secret")
        Assert.True(Shows("No such user"))
        Assert.Equal(0, CType(Ctl("TabControl1"), TabControl).SelectedIndex)
    End Sub

    ''' <summary>
    ''' A lookup by number matches column 0 of customers.tsv. The eleven reply fields fill
    ''' TextBox101 to TextBox111, so the test waits on the last one. An unknown number gets k7.
    ''' </summary>
    <Fact> Sub FindsCustomerByNumber()
        Type("TextBox101", "2")
        Click("PictureBox5")
        Assert.True(Pump(Function() Text("TextBox111") <> ""))
        Dim fields = Enumerable.Range(101, 11).Select(Function(i) Text("TextBox" & i))
        Assert.Equal({"2", "Nordic Home", "0046-8-555-0100", "info@nordic.test", "Eva Lund", "0046-8-555-0101", "Sweden", "Storgatan 5, Stockholm", "Eva Lund", "111 22", "0046-8-555-0102"}, fields)
        Type("TextBox101", "99")
        Click("PictureBox5")
        Assert.True(Shows("no customer#"))
    End Sub

    ''' <summary>
    ''' A lookup by company matches column 1 instead, returning the same row shape.
    ''' </summary>
    <Fact> Sub FindsCustomerByCompany()
        Type("TextBox102", "Acme Trading")
        Click("PictureBox2")
        Assert.True(Pump(Function() Text("TextBox101") = "1"))
        Assert.Equal("12 Mill Road, Leeds", Text("TextBox108"))
        Type("TextBox102", "Nobody Ltd")
        Click("PictureBox2")
        Assert.True(Shows("no customer#"))
    End Sub

    <Fact> Sub AddsCustomerOnceWithCompany()
        Type("TextBox102", "Harbour Interiors")
        Type("TextBox107", "Norway")
        Click("Button3")
        Assert.True(Pump(Function() Text("TextBox101") <> ""))
        Assert.Equal(2, CType(Ctl("TabControl1"), TabControl).SelectedIndex)
        Dim no As String = Text("TextBox101")
        Click("Button3")
        Assert.True(Shows("The customer already exists"))
        Type("TextBox102", "")
        Click("Button3")
        Assert.True(Shows("customer saved failure"))
        Click("Button6")
        Type("TextBox101", no)
        Click("PictureBox5")
        Assert.True(Pump(Function() Text("TextBox102") = "Harbour Interiors"))
        Assert.Equal("Norway", Text("TextBox107"))
    End Sub

    <Fact> Sub FindsProductByBarcodeWithPicture()
        Type("TextBox201", "6901002")
        Enter("TextBox201")
        Assert.True(Pump(Function() Text("TextBox202") <> ""))
        Assert.Equal({"SF-300", "Three-seat sofa", "Velvet", "2100x900x850", "125000", "1"}, {Text("TextBox202"), Text("TextBox203"), Text("TextBox204"), Text("TextBox205"), Text("TextBox206"), Text("TextBox209")})
        Assert.Equal(80, CType(Ctl("PictureBox3"), PictureBox).Image.Width)
        Type("TextBox201", "123")
        Enter("TextBox201")
        Assert.True(Shows("No this product, check the bar code"))
        Assert.Equal("", Text("TextBox202"))
    End Sub

    ''' <summary>
    ''' An item-number lookup matches column 1 of products.tsv. A miss gets notm2 rather than notm1.
    ''' </summary>
    <Fact> Sub FindsProductByItemNumber()
        Type("TextBox202", "CH-100")
        Click("PictureBox1")
        Assert.True(Pump(Function() Text("TextBox201") = "6901001"))
        Assert.Equal({"Dining chair", "350", "10"}, {Text("TextBox203"), Text("TextBox206"), Text("TextBox209")})
        Type("TextBox202", "XX-1")
        Click("PictureBox1")
        Assert.True(Shows("No this product, check the Item #"))
    End Sub

    ''' <summary>
    ''' Saving numbers orders from 1000 up. Subtotal is 260000 + 10 × 350 = 263500, which falls in
    ''' the 10% tier: −26350, giving 237150. After the three header lines and two order lines,
    ''' Skip(5) leaves the three total lines. The extra Pump gives the write time to finish after
    ''' the file first appears.
    ''' </summary>
    <Fact> Sub SavesAndPrintsInvoice()
        LogIn("li", "1234")
        Type("TextBox102", "Acme Trading")
        Click("PictureBox2")
        Assert.True(Pump(Function() Text("TextBox101") = "1"))
        Order("6901003", "1")
        Order("6901001", "10")
        Click("Button12")
        Assert.True(Pump(Function() Text("TextBox301") <> ""))
        Assert.True(Ctl("Button16").Enabled)
        Dim invoice As String = IO.Path.Combine(Environment.GetEnvironmentVariable("ORDER_DATA"), "invoices", Text("TextBox301") & ".txt")
        Click("Button16")
        Assert.True(Pump(Function() IO.File.Exists(invoice)))
        Pump()
        Dim printed As String() = IO.File.ReadAllLines(invoice)
        Assert.Equal({"Invoice " & Text("TextBox301"), "User li", "Customer 1 Acme Trading"}, printed.Take(3))
        Assert.Equal("1" & vbTab & "6901003" & vbTab & "Extending table" & vbTab & "260000" & vbTab & "260000", printed(3))
        Assert.Equal({"Sub total 263500", "Discount -26350", "Total 237150"}, printed.Skip(5))
    End Sub

    <Fact> Sub SaveRefusesTooLongOrder()
        For i = 1 To 50
            Type("TextBox201", "690100000" & i)
            Type("TextBox207", "1")
            Click("Button14")
        Next
        Click("Button12")
        Assert.True(Shows("list too long,pls  to more order"))
        Assert.Equal("", Text("TextBox301"))
        Assert.True(Ctl("Button12").Enabled)
    End Sub
End Class
