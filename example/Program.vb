' Fills a netoolDataSet as a caller would, saves it with WriteXml, loads it back with ReadXml and prints the rows read.
' Run: dotnet run --project example -- FILE.xml
Module Program
    ''' <summary>
    ''' Returns 2 unless exactly one argument is given, and 0 after the round trip. The one path is
    ''' written first and then read back.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE.xml")
            Return 2
        End If
        Dim ds As New netool.netoolDataSet
        ' No idid is passed, so the table assigns one to each row in the order the rows are added.
        ds.netlog.AddnetlogRow(Date.Now, "ping", "localhost", "Reply from 127.0.0.1: time<1ms")
        ds.netlog.AddnetlogRow(Date.Now, "nslookup", "localhost", "Address: 127.0.0.1")
        ds.netlog.AddnetlogRow(Date.Now, "tracert", "localhost", "1 hop")
        ds.localconnect.AddlocalconnectRow("127.0.0.1:49152", "127.0.0.1:80", "49152", "80", "ESTABLISHED", "netstat")
        ds.localconnect.AddlocalconnectRow("0.0.0.0:8080", "0.0.0.0:0", "8080", "0", "LISTEN", "netstat")
        ds.WriteXml(args(0))

        ' A fresh typed data set supplies the schema, so ReadXml fills its typed netlog and
        ' localconnect tables from the saved file.
        Dim loaded As New netool.netoolDataSet
        loaded.ReadXml(args(0))
        Console.WriteLine("netlog ({0} rows)", loaded.netlog.Count)
        For Each r As netool.netoolDataSet.netlogRow In loaded.netlog
            ' idid is right-aligned in 3 characters, and cmdstr and host are left-aligned in 9 and
            ' 10, so the columns line up.
            Console.WriteLine("  {0,3} {1:yyyy-MM-dd HH:mm:ss} {2,-9} {3,-10} {4}", r.idid, r.time, r.cmdstr, r.host, r.txt)
        Next
        Console.WriteLine("localconnect ({0} rows)", loaded.localconnect.Count)
        For Each r As netool.netoolDataSet.localconnectRow In loaded.localconnect
            Console.WriteLine("  {0,3} {1,-16} -> {2,-14} {3,-12} {4}", r.idid, r.LocalEndPoint, r.RemoteEndPoint, r.stat, r.cmdname)
        Next
        Return 0
    End Function
End Module
