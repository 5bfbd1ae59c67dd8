''' <summary>
''' xUnit tests for a typed data set with two tables, netlog and localconnect: column layout and
''' length limits, generated ids, typed row access and null checks, typed row events, and round
''' trips through XML, XmlSerializer, BinaryFormatter, Clone and Copy. Filled builds the shared
''' fixture of two netlog rows and two localconnect rows. The second localconnect row sets only
''' LocalEndPoint and stat, so other tests can check null handling. AssertSameRows compares two such
''' sets row by row and expects that half-filled row at index 1 of localconnect. Every test builds
''' its own data set, so the fixed Stamp is the only state the tests share.
''' </summary>
Public Class NetoolDataSetTests

    ''' <summary>
    ''' A fixed timestamp lets stored times be compared exactly, including after the XML round trip.
    ''' </summary>
    Private Shared ReadOnly Stamp As New Date(2026, 12, 15, 6, 30, 0)

    ''' <summary>
    ''' Ids come out -1 and -2 in each table because idid counts down from -1. The second
    ''' localconnect row leaves RemoteEndPoint, both ports and cmdname null.
    ''' </summary>
    Private Shared Function Filled() As netoolDataSet
        Dim ds As New netoolDataSet
        ds.netlog.AddnetlogRow(Stamp, "ping", "host-a", "reply from host-a")
        ds.netlog.AddnetlogRow(Stamp.AddMinutes(1), "tracert", "host-b", "3 hops")
        ds.localconnect.AddlocalconnectRow("10.0.0.1:5000", "10.0.0.2:80", "5000", "80", "ESTABLISHED", "netstat")
        Dim half = ds.localconnect.NewlocalconnectRow()
        half.LocalEndPoint = "10.0.0.1:5001"
        half.stat = "LISTEN"
        ds.localconnect.AddlocalconnectRow(half)
        Return ds
    End Function

    ''' <summary>
    ''' ItemArray holds every column in order, including idid and DBNull for nulls, so ids and null
    ''' fields must survive as well as values.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As netoolDataSet, actual As netoolDataSet)
        Assert.Equal(expected.netlog.Count, actual.netlog.Count)
        For i = 0 To expected.netlog.Count - 1
            Assert.Equal(expected.netlog(i).ItemArray, actual.netlog(i).ItemArray)
        Next
        Assert.Equal(expected.localconnect.Count, actual.localconnect.Count)
        For i = 0 To expected.localconnect.Count - 1
            Assert.Equal(expected.localconnect(i).ItemArray, actual.localconnect(i).ItemArray)
        Next
        ' The last check indexes localconnect row 1, so this helper only fits data built by
        ' Filled.
        Assert.True(actual.localconnect(1).IsremoteportNull())
    End Sub

    <Fact>
    Public Sub CreatesTypedTablesWithNegativeUniqueIdsAndLimits()
        Dim ds As New netoolDataSet
        ' Each table is registered under its own name, so the typed property and the Tables lookup
        ' return the same object.
        Assert.Same(ds.netlog, ds.Tables("netlog"))
        Assert.Same(ds.localconnect, ds.Tables("localconnect"))
        ' Column order is fixed here, and the ItemArray comparisons in AssertSameRows depend on
        ' it.
        Assert.Equal({"idid", "time", "cmdstr", "host", "txt"},
                     ds.netlog.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal({"LocalEndPoint", "RemoteEndPoint", "localport", "remoteport", "stat", "idid", "cmdname"},
                     ds.localconnect.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(GetType(Date), ds.netlog.timeColumn.DataType)
        Assert.True(ds.netlog.ididColumn.Unique AndAlso ds.localconnect.ididColumn.Unique)
        Assert.Equal(50, ds.netlog.hostColumn.MaxLength)
        Assert.Equal(50, ds.localconnect.cmdnameColumn.MaxLength)
        ' txt allows more than 50 characters, which the 200-character value in LogsNetworkCommands
        ' relies on.
        Assert.True(ds.netlog.txtColumn.MaxLength > 50)
        ' Three adds give -1, -2, -3 because idid starts at -1 and steps by -1. localconnect keeps
        ' its own counter, so its first row is also -1.
        Dim ids = Enumerable.Range(0, 3).Select(Function(i) ds.netlog.AddnetlogRow(Stamp, "ping", "h", "").idid).ToArray()
        Assert.Equal({-1, -2, -3}, ids)
        Assert.Equal(-1, ds.localconnect.AddlocalconnectRow("a", "b", "1", "2", "s", "c").idid)
    End Sub

    <Fact>
    Public Sub LogsNetworkCommands()
        Dim ds = Filled()
        Dim t = ds.netlog
        Assert.Equal(2, t.Count)
        Assert.Equal(Stamp, t(0).time)
        Assert.Equal("tracert", t(1).cmdstr)
        Assert.Equal("host-b", t(1).host)
        Assert.Equal("3 hops", t(1).txt)
        Dim hosts As New List(Of String)
        For Each r As netoolDataSet.netlogRow In t
            hosts.Add(r.host)
        Next
        Assert.Equal({"host-a", "host-b"}, hosts)
        ' FindByidid looks up rows by the unique idid key. The second row added has id -2.
        Assert.Same(t(1), t.FindByidid(-2))
        Dim row = t.NewnetlogRow()
        row.time = Stamp
        row.cmdstr = "nslookup"
        row.host = "host-c"
        ' 200 characters are accepted because txt is the one checked column without the
        ' 50-character limit.
        row.txt = New String("x"c, 200)
        t.AddnetlogRow(row)
        Assert.Same(row, t.FindByidid(-3))
        ' After the first row is removed, id -1 no longer resolves, while the remaining rows keep
        ' their ids.
        t.RemovenetlogRow(t(0))
        Assert.Equal(2, t.Count)
        Assert.Null(t.FindByidid(-1))
    End Sub

    <Fact>
    Public Sub NetlogRefusesTooLongValuesAndTellsEmptyFields()
        Dim t = New netoolDataSet().netlog
        ' A 51-character cmdstr is one over the limit, so the add throws and leaves no row behind.
        Assert.Throws(Of ArgumentException)(Sub() t.AddnetlogRow(Stamp, New String("c"c, 51), "h", ""))
        Assert.Equal(0, t.Count)
        Dim row = t.NewnetlogRow()
        row.cmdstr = "arp"
        ' A row with only cmdstr set can still be added, and its unset columns stay DBNull.
        t.AddnetlogRow(row)
        Assert.True(row.IstimeNull() AndAlso row.IshostNull() AndAlso row.IstxtNull())
        Assert.False(row.IscmdstrNull())
        ' Reading a typed property that holds DBNull throws StrongTypingException rather than
        ' returning a default, so callers must check the Is...Null method first.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.time)
        ' The message is compared verbatim, so this test depends on the exact wording produced by
        ' the data set code.
        Assert.Equal("表""netlog""中列""time""的值为 DBNull。", e.Message)
        Assert.Throws(Of StrongTypingException)(Function() row.host)
        row.SetcmdstrNull()
        Assert.True(row.IscmdstrNull())
        ' An unknown id returns Nothing rather than throwing.
        Assert.Null(t.FindByidid(42))
    End Sub

    <Fact>
    Public Sub RecordsLocalConnections()
        Dim t = Filled().localconnect
        Assert.Equal(2, t.Count)
        Dim r = t.FindByidid(-1)
        Assert.Equal({"10.0.0.1:5000", "10.0.0.2:80", "5000", "80", "ESTABLISHED", "netstat"},
                     {r.LocalEndPoint, r.RemoteEndPoint, r.localport, r.remoteport, r.stat, r.cmdname})
        Dim half = t.FindByidid(-2)
        Assert.Equal("LISTEN", half.stat)
        ' Every column the fixture left unset reads as null through its own Is...Null method.
        Assert.True(half.IsRemoteEndPointNull() AndAlso half.IslocalportNull() AndAlso half.IscmdnameNull())
        Dim e = Assert.Throws(Of StrongTypingException)(Function() half.cmdname)
        Assert.Equal("表""localconnect""中列""cmdname""的值为 DBNull。", e.Message)
        ' The Set...Null methods also work on columns that held values.
        half.SetLocalEndPointNull()
        half.SetstatNull()
        Assert.True(half.IsLocalEndPointNull() AndAlso half.IsstatNull())
        t.RemovelocalconnectRow(r)
        Assert.Null(t.FindByidid(-1))
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub LocalconnectRefusesTakenIdAndTooLongValues()
        Dim t = Filled().localconnect
        Dim dup = t.NewlocalconnectRow()
        dup.idid = -1
        ' Id -1 already belongs to the first Filled row, so the Unique constraint on idid rejects
        ' the add.
        Assert.Throws(Of ConstraintException)(Sub() t.AddlocalconnectRow(dup))
        ' A 51-character remoteport exceeds its limit. Neither failed add changes the row count.
        Assert.Throws(Of ArgumentException)(Sub() t.AddlocalconnectRow("a", "b", "1", New String("9"c, 51), "s", "c"))
        Assert.Equal(2, t.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New netoolDataSet
        Dim seen As New List(Of String)
        ' Each typed event passes the typed row, so the handlers read cmdstr, stat or idid
        ' directly without casting.
        AddHandler ds.netlog.netlogRowChanging, Sub(s, e) seen.Add("netlog Changing " & e.Action.ToString() & " " & e.Row.cmdstr)
        AddHandler ds.netlog.netlogRowChanged, Sub(s, e) seen.Add("netlog Changed " & e.Action.ToString() & " " & e.Row.cmdstr)
        ' Deleting fires before the row is removed, so its idid, -1, can still be read.
        AddHandler ds.netlog.netlogRowDeleting, Sub(s, e) seen.Add("netlog Deleting " & e.Action.ToString() & " " & e.Row.idid)
        ' The Deleted handlers read no field, because a deleted row has no current version to
        ' read.
        AddHandler ds.netlog.netlogRowDeleted, Sub(s, e) seen.Add("netlog Deleted " & e.Action.ToString())
        AddHandler ds.localconnect.localconnectRowChanging, Sub(s, e) seen.Add("localconnect Changing " & e.Action.ToString() & " " & e.Row.stat)
        AddHandler ds.localconnect.localconnectRowChanged, Sub(s, e) seen.Add("localconnect Changed " & e.Action.ToString() & " " & e.Row.stat)
        AddHandler ds.localconnect.localconnectRowDeleting, Sub(s, e) seen.Add("localconnect Deleting " & e.Action.ToString() & " " & e.Row.idid)
        AddHandler ds.localconnect.localconnectRowDeleted, Sub(s, e) seen.Add("localconnect Deleted " & e.Action.ToString())
        ' Each table should log six entries: Changing then Changed for the add and for the field
        ' edit, then Deleting then Deleted.
        Dim n = ds.netlog.AddnetlogRow(Stamp, "ping", "h", "")
        n.cmdstr = "arp"
        n.Delete()
        Dim c = ds.localconnect.AddlocalconnectRow("a", "b", "1", "2", "LISTEN", "netstat")
        c.stat = "CLOSED"
        c.Delete()
        Assert.Equal({"netlog Changing Add ping", "netlog Changed Add ping",
                      "netlog Changing Change arp", "netlog Changed Change arp",
                      "netlog Deleting Delete -1", "netlog Deleted Delete",
                      "localconnect Changing Add LISTEN", "localconnect Changed Add LISTEN",
                      "localconnect Changing Change CLOSED", "localconnect Changed Change CLOSED",
                      "localconnect Deleting Delete -1", "localconnect Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim ds = Filled()
        Dim file = Path.GetTempFileName()
        Try
            ds.WriteXml(file)
            Dim back As New netoolDataSet
            back.ReadXml(file)
            AssertSameRows(ds, back)
            Assert.Equal(Stamp, back.netlog(0).time)
            ' The reloaded tables already hold -1 and -2, so each counter continues at -3 instead
            ' of restarting at -1.
            Assert.Equal(-3, back.netlog.AddnetlogRow(Stamp, "ping", "h", "").idid)
            Assert.Equal(-3, back.localconnect.AddlocalconnectRow("a", "b", "1", "2", "s", "c").idid)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub PassesByValueThroughXmlSerializer()
        Dim ds = Filled()
        ' The result must come back as the typed classes, not as a plain DataTable and DataRow.
        Dim serializer As New XmlSerializer(GetType(netoolDataSet))
        Dim text As New StringWriter
        serializer.Serialize(text, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), netoolDataSet)
        Assert.IsType(Of netoolDataSet.netlogDataTable)(back.Tables("netlog"))
        Assert.IsType(Of netoolDataSet.localconnectRow)(back.localconnect(0))
        AssertSameRows(ds, back)
        Dim schemas As New Xml.Schema.XmlSchemaSet
        ' The test expects repeated schema calls for the set and each table to add only one
        ' schema, keyed by the data set's namespace.
        netoolDataSet.GetTypedDataSetSchema(schemas)
        netoolDataSet.GetTypedDataSetSchema(schemas)
        netoolDataSet.netlogDataTable.GetTypedTableSchema(schemas)
        netoolDataSet.localconnectDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    ''' <summary>
    ''' The value is serialized into memory and read back. Position is reset to 0 because the stream
    ''' sits at its end after writing.
    ''' </summary>
    Private Shared Function ThroughBinaryFormatter(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter
        Using stream As New MemoryStream
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub PassesByValueThroughBinaryFormatter()
        Dim ds = Filled()
        Dim back = ThroughBinaryFormatter(ds)
        Assert.IsType(Of netoolDataSet.netlogRow)(back.netlog(0))
        AssertSameRows(ds, back)
        ' A single typed table also round-trips on its own and keeps its rows, its nulls, the id
        ' lookup and the counter at -3.
        Dim table = ThroughBinaryFormatter(ds.localconnect)
        Assert.Equal(2, table.Count)
        Assert.Equal("LISTEN", table.FindByidid(-2).stat)
        Assert.True(table(1).IsremoteportNull())
        Assert.Equal(-3, table.AddlocalconnectRow("a", "b", "1", "2", "s", "c").idid)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesTyped()
        Dim ds = Filled()
        ' Clone copies only the structure, so the clone is empty but still typed and accepts rows.
        ' Copy carries the rows too.
        Dim clone = CType(ds.Clone(), netoolDataSet)
        Assert.Equal(0, clone.netlog.Count + clone.localconnect.Count)
        Assert.Equal("arp", clone.netlog.AddnetlogRow(Stamp, "arp", "h", "").cmdstr)
        AssertSameRows(ds, CType(ds.Copy(), netoolDataSet))
        Dim tableClone = CType(ds.netlog.Clone(), netoolDataSet.netlogDataTable)
        Assert.Equal(0, tableClone.Count)
        ' The typed column properties of a cloned table point at that table's own columns.
        Assert.Same(tableClone.hostColumn, tableClone.Columns("host"))
        Dim tableCopy = CType(ds.localconnect.Copy(), netoolDataSet.localconnectDataTable)
        Assert.Equal("ESTABLISHED", tableCopy.FindByidid(-1).stat)
    End Sub
End Class
