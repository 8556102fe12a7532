''' <summary>
''' Tests the typed dsPass dataset through its tblCkInfo3 table. Filled builds a fixed two-record
''' dataset, and AssertRecords checks exactly that content, so each round-trip test can compare its
''' restored copy against the same expectations. The tests cover KNum numbering, null reporting on
''' typed properties, row events, XML and binary serialization, and Clone followed by removing the
''' table.
''' </summary>
Public Class dsPassTests

    ''' <summary>
    ''' Ann fills all nine string fields. Bob leaves SOName and every Expr as Nothing, which the
    ''' tests later see as null fields.
    ''' </summary>
    Private Shared Function Filled() As dsPass
        Dim ds As New dsPass()
        ds.tblCkInfo3.AddtblCkInfo3Row("Ann", "A", "Shop", "alpha", "e1", "e2", "e3", "e4", "e5")
        ds.tblCkInfo3.AddtblCkInfo3Row("Bob", "B", Nothing, "beta", Nothing, Nothing, Nothing, Nothing, Nothing)
        Return ds
    End Function

    ''' <summary>
    ''' KNum is never passed in. The expected 0 and 1 only hold for rows added to a fresh table in
    ''' Filled's order.
    ''' </summary>
    Private Shared Sub AssertRecords(ByVal ds As dsPass)
        Dim t As dsPass.tblCkInfo3DataTable = ds.tblCkInfo3
        Assert.Equal(2, t.Count)
        Assert.Equal(0, t(0).KNum)
        Assert.Equal("Ann", t(0).Name)
        Assert.Equal("Shop", t(0).SOName)
        Assert.Equal("e5", t(0).Expr5)
        Assert.Equal(1, t(1).KNum)
        Assert.Equal("beta", t(1).SOWord)
        Assert.True(t(1).IsSONameNull())
    End Sub

    <Fact>
    Public Sub RecordsAreNumberedReadAddedAndRemoved()
        Dim ds As dsPass = Filled()
        Dim t As dsPass.tblCkInfo3DataTable = ds.tblCkInfo3
        AssertRecords(ds)
        ' A row from NewtblCkInfo3Row leaves KNum unset, and adding it yields 2 after Ann's 0 and
        ' Bob's 1, as the check below shows.
        Dim row As dsPass.tblCkInfo3Row = t.NewtblCkInfo3Row()
        row.Name = "Cy"
        t.AddtblCkInfo3Row(row)
        Dim seen As New List(Of String)
        For Each r As dsPass.tblCkInfo3Row In t
            seen.Add(r.KNum & r.Name)
        Next
        Assert.Equal(New String() {"0Ann", "1Bob", "2Cy"}, seen)
        ' Removing Ann shifts the indexes, so Bob moves to position 0.
        t.RemovetblCkInfo3Row(t(0))
        Assert.Equal(2, t.Count)
        Assert.Equal("Bob", t(0).Name)
    End Sub

    <Fact>
    Public Sub EmptyFieldsReportNullAndThrowOnTypedRead()
        Dim row As dsPass.tblCkInfo3Row = Filled().tblCkInfo3(1)
        Assert.True(row.IsSONameNull())
        Assert.True(row.IsExpr1Null())
        Assert.False(row.IsNameNull())
        ' The getter is wrapped in a lambda so Assert.Throws catches its exception instead of
        ' letting it escape from the test.
        Assert.Throws(Of StrongTypingException)(Function() row.SOName)
        row.SetNameNull()
        Assert.True(row.IsNameNull())
        Assert.Throws(Of StrongTypingException)(Function() row.Name)
        ' KNum can be nulled too, and its typed getter then throws the same exception as the
        ' string fields.
        row.SetKNumNull()
        Assert.Throws(Of StrongTypingException)(Function() row.KNum)
    End Sub

    <Fact>
    Public Sub AddingAndRemovingRaiseTypedRowEvents()
        Dim t As dsPass.tblCkInfo3DataTable = New dsPass().tblCkInfo3
        Dim seen As New List(Of String)
        Dim rows As New List(Of dsPass.tblCkInfo3Row)
        ' The handlers are attached before any row exists, so the full sequence is recorded:
        ' Changing then Changed for an add, and Deleting then Deleted for a removal.
        AddHandler t.tblCkInfo3RowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler t.tblCkInfo3RowChanged, Sub(s, e)
                                               seen.Add("Changed " & e.Action.ToString())
                                               rows.Add(e.Row)
                                           End Sub
        AddHandler t.tblCkInfo3RowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler t.tblCkInfo3RowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        Dim added As dsPass.tblCkInfo3Row = t.AddtblCkInfo3Row("Ann", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal(New String() {"Changing Add", "Changed Add"}, seen)
        ' The Changed event passes the same row instance that the add method returned.
        Assert.Same(added, rows(0))
        seen.Clear()
        t.RemovetblCkInfo3Row(added)
        Assert.Equal(New String() {"Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepTheRecords()
        Dim ms As New MemoryStream()
        Filled().WriteXml(ms, XmlWriteMode.WriteSchema)
        ' The stream is rewound because ReadXml reads from the current position, which is the end
        ' after writing.
        ms.Position = 0
        Dim back As New dsPass()
        back.ReadXml(ms)
        AssertRecords(back)

        Dim ser As New System.Xml.Serialization.XmlSerializer(GetType(dsPass))
        Dim text As New StringWriter()
        ser.Serialize(text, Filled())
        AssertRecords(CType(ser.Deserialize(New StringReader(text.ToString())), dsPass))
    End Sub

    <Fact>
    Public Sub BinaryRoundTripKeepsTheRecords()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim ms As New MemoryStream()
        formatter.Serialize(ms, Filled())
        ms.Position = 0
        AssertRecords(CType(formatter.Deserialize(ms), dsPass))
    End Sub

    <Fact>
    Public Sub CloneIsAnEmptyTypedCopyAndRemovedTableLeavesNothing()
        ' Clone copies the schema but no rows: 10 columns, KNum plus the nine strings, an empty
        ' table, and adds still work.
        Dim cln As dsPass = CType(Filled().Clone(), dsPass)
        Dim t As dsPass.tblCkInfo3DataTable = cln.tblCkInfo3
        Assert.Equal(10, t.Columns.Count)
        Assert.Equal(0, t.Count)
        Assert.Equal("Cy", t.AddtblCkInfo3Row("Cy", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing).Name)
        ' Once the table is removed from Tables, the typed property returns Nothing.
        cln.Tables.Remove(t)
        Assert.Null(cln.tblCkInfo3)
    End Sub

End Class
