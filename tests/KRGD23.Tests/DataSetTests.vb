' KRGDDataSet: nur der Teil im Speicher (SQL Server läuft hier nicht).
Public Class DataSetTests
    ''' <summary>
    ''' A typed W row is added through the table's own methods, and its event, null rules and value
    ''' reads are checked.
    ''' </summary>
    <Fact>
    Public Sub WZeilenUeberTypisierteTabelle()
        Dim ds As New KRGDDataSet
        Dim gemeldet As KRGDDataSet.WRowChangeEvent = Nothing
        ' The handler keeps the last WRowChanged argument, so the test can check that the event
        ' carried the added row.
        AddHandler ds.W.WRowChanged, Sub(s, e) gemeldet = e
        Dim r = ds.W.NewWRow
        r.VID = 1 : r.KRID = 7 : r.HKR_FP_Z = 1.5F : r.GES_F_FORM_Sonst = 3
        ' Beobachter is still unset, so adding the row fails; the row is not added, as Single
        ' below shows.
        Assert.Throws(Of Data.NoNullAllowedException)(Sub() ds.W.AddWRow(r))
        r.Beobachter = "Muster"
        ds.W.AddWRow(r)
        Assert.Same(r, gemeldet.Row)
        Dim z = ds.W.Single
        Assert.Equal(3, ds.Tables("W").Rows(0)("GES_F_FORM_Sonst"))
        Assert.Equal(1.5F, z.HKR_FP_Z)
        ' HKR_FP was never set. IsHKR_FPNull is True, and the typed getter throws a message naming
        ' column and table.
        Assert.True(z.IsHKR_FPNull)
        Dim ex = Assert.Throws(Of Data.StrongTypingException)(Function() z.HKR_FP)
        Assert.Contains("HKR_FP in Tabelle W", ex.Message)
    End Sub

    <Fact>
    Public Sub AdapterBefehleUndParameter()
        ' Monos SqlClient lehnt |DataDirectory| ab; wie .NET den Ordner des Programms einsetzen
        Dim einst = KRGD_2_3.My.MySettings.Default
        ' This happens before the adapter is made, because its connection string comes from these
        ' settings (checked below).
        einst("KRGDConnectionString") = einst.KRGDConnectionString.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory)
        Dim ta As New KRGDDataSetTableAdapters.WTableAdapter
        Dim w = New KRGDDataSet().W
        Dim zuordnung = ta.Adapter.TableMappings("Table")
        Assert.Equal("W", zuordnung.DataSetTable)
        ' CommandCollection is non-public; element 0 is the select command.
        Dim auswahl = ta.GetType.GetProperty("CommandCollection", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ta)(0)
        Dim einfuegen = ta.Adapter.InsertCommand
        Assert.Same(ta.Connection, auswahl.Connection)
        Assert.Same(ta.Connection, einfuegen.Connection)
        Assert.Equal(einst.KRGDConnectionString, ta.Connection.ConnectionString)
        Dim spalten = w.Columns.Cast(Of Data.DataColumn).Select(Function(c) c.ColumnName).ToArray
        ' Substring(7) drops "SELECT "; the column list up to " FROM " must match the table's
        ' columns in order.
        Assert.Equal(spalten, Split(Split(auswahl.CommandText, " FROM ")(0).Substring(7), ", "))
        ' Each insert parameter, through the "Table" mapping, names the same columns in the same
        ' order.
        Assert.Equal(spalten, einfuegen.Parameters.Cast(Of Data.SqlClient.SqlParameter).Select(Function(p) zuordnung.ColumnMappings(p.SourceColumn).DataSetColumn).ToArray)
        Assert.Equal(spalten.Select(Function(c) "@" & c), Split(Split(einfuegen.CommandText, "VALUES (")(1).TrimEnd(")"c), ", "))
    End Sub
End Class
