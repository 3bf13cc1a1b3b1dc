' A stand-in for the order server, which is a separate program not in this repository.
' It serves the client's requests from tab-separated files in a data folder:
'   users.tsv      name, password
'   customers.tsv  no, company, tel, email, contact, fax, country, address, consignee, postcode, tel2
'   products.tsv   barcode, item #, name, collection, size, price, MOQ, picture file (or empty)
'   orders.tsv     invoice no, user, company, customer no, address, consignee, subtotal, discount, total, lines (qty,barcode;...)
' Printed invoices, the printer being a device, are written as text to invoices/<invoice no>.txt there.
' Usage: OrderServer.exe <the client's ip.txt, whose first line is the address to bind> <data folder>
Module OrderServer
    Dim Data As String

    Sub Main(args As String())
        Data = args(1)
        Dim address As IPAddress = IPAddress.Parse(File.ReadAllLines(args(0))(0).Trim())
        Dim listener As New TcpListener(address, 1024)
        listener.Start()
        Console.WriteLine("order server stand-in on " & address.ToString() & ":1024, data in " & Data)
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), buffer As New MemoryStream()
                client.GetStream().CopyTo(buffer)
                Dim from As IPAddress = CType(client.Client.RemoteEndPoint, IPEndPoint).Address
                Dim reply As String = Handle(Encoding.Unicode.GetString(buffer.ToArray()).Split("+"c))
                If reply IsNot Nothing Then Send(from, reply)
            End Using
        Loop
    End Sub

    ' The reply goes back as a new connection to the client's own listener.
    Sub Send(address As IPAddress, reply As String)
        Try
            Using back As New TcpClient()
                back.Connect(address, 1024)
                back.GetStream().Write(Encoding.Unicode.GetBytes(reply), 0, Encoding.Unicode.GetByteCount(reply))
            End Using
        Catch ex As SocketException
            Console.WriteLine("no reply to " & address.ToString() & ": " & ex.Message)
        End Try
    End Sub

    Function Rows(name As String) As List(Of String())
        Return File.ReadAllLines(Path.Combine(Data, name)).Where(Function(l) l <> "").Select(Function(l) l.Split(ControlChars.Tab)).ToList()
    End Function

    Sub Append(name As String, fields As IEnumerable(Of String))
        File.AppendAllText(Path.Combine(Data, name), String.Join(ControlChars.Tab, fields) & vbLf)
    End Sub

    Function Find(name As String, column As Integer, value As String) As String()
        Return Rows(name).FirstOrDefault(Function(r) r(column) = value)
    End Function

    Function NextNumber(name As String, first As Integer) As String
        Return (Rows(name).Select(Function(r) CInt(r(0))).DefaultIfEmpty(first - 1).Max() + 1).ToString()
    End Function

    ' Answers one request; Nothing when the request has no reply.
    Function Handle(f As String()) As String
        Select Case f(0)
            Case "登陆"
                Dim user As String() = Find("users.tsv", 0, f(1))
                If user Is Nothing Then Return "nopass2"
                Return If(user(1) = f(2), "pass", "nopass1")
            Case "查客", "查公"
                Dim customer As String() = Find("customers.tsv", If(f(0) = "查客", 0, 1), f(1))
                If customer Is Nothing Then Return "k7"
                Return "kc+" & String.Join("+", customer) & "+"
            Case "加客"
                If f(1) = "" Then Return "kn"
                If Find("customers.tsv", 1, f(1)) IsNot Nothing Then Return "ky"
                Dim no As String = NextNumber("customers.tsv", 1)
                Append("customers.tsv", {no}.Concat(f.Skip(1).Take(10)))
                Return "ko+" & no & "+"
            Case "条码", "编码"
                Dim product As String() = Find("products.tsv", If(f(0) = "条码", 0, 1), f(1))
                If product Is Nothing Then Return If(f(0) = "条码", "notm1", "notm2")
                If product(7) <> "" Then File.Copy(Path.Combine(Data, product(7)), "/zyq.bmp", True)
                Return "tm+" & String.Join("+", {product(6), product(1), product(2), product(3), product(4), product(5), product(0), If(product(7) = "", "0", "1")}) & "+"
            Case "打印"
                Dim no As String = NextNumber("orders.tsv", 1000)
                Append("orders.tsv", {no, f(2), f(4), f(5), f(6), f(7), f(8), f(11), f(12), String.Join(";", Lines(f))})
                Return "sa+" & no & "+"
            Case "打票"
                Print(f)
        End Select
        Return Nothing
    End Function

    ' The order's lines, "qty,barcode", from the field after the "*".
    Function Lines(f As String()) As String()
        Return f(13).TrimStart("*"c).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.TrimEnd(","c)).ToArray()
    End Function

    Sub Print(f As String())
        Dim text As New StringBuilder()
        text.AppendLine("Invoice " & f(3)).AppendLine("User " & f(2)).AppendLine("Customer " & f(5) & " " & f(4))
        For Each line As String() In Lines(f).Select(Function(l) l.Split(","c))
            Dim product As String() = If(Find("products.tsv", 0, line(1)), {line(1), "", "?", "", "", "0"})
            text.AppendLine(String.Join(ControlChars.Tab, line(0), line(1), product(2), product(5), Val(line(0)) * Val(product(5))))
        Next
        text.AppendLine("Sub total " & f(8)).AppendLine("Discount " & f(11)).AppendLine("Total " & f(12))
        Dim printed As String = Path.Combine(Data, "invoices", f(3) & ".txt")
        Directory.CreateDirectory(Path.GetDirectoryName(printed))
        File.WriteAllText(printed, text.ToString())
        Console.WriteLine("printed invoice " & f(3) & " to " & printed)
    End Sub
End Module
