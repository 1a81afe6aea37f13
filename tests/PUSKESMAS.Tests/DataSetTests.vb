''' <summary>
''' Checks the typed puskesmasDataSet table by table, expecting 15 tables. Fill adds one row per
''' table through the generated Add&lt;T&gt;Row method, with values from Sample, and returns them by
''' table name; AssertSameRows then reads each column back through its typed property and compares.
''' The tests use this pair to check RowChanged events, the XML and binary round trips, Clone, and
''' the null-cell accessors, calling generated members by built names through CallByName and
''' reflection.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' Each entry is a {row, action} pair, in the order the events were raised; xUnit makes a new
    ''' test instance per test, so the list starts empty every time.
    ''' </summary>
    Private events As New List(Of Object())

    ''' <summary>
    ''' Must stay Public, because the event test finds it with GetMethod("Seen"), which looks only
    ''' at public members; late binding on e needs the runtime argument to have Row and Action
    ''' properties.
    ''' </summary>
    Public Sub Seen(ByVal sender As Object, ByVal e As EventArgs)
        events.Add(New Object() {CObj(e).Row, CObj(e).Action})
    End Sub

    ''' <summary>
    ''' A sample value for each column, by its type.
    ''' </summary>
    Private Shared Function Sample(ByVal column As DataColumn, ByVal i As Integer) As Object
        ' Gives a distinct value per column position: for index 2, a Date column gets 2026-12-03,
        ' a Double 1502.5, a Decimal 25002.25, and any other type the string "<column name>-2".
        Select Case column.DataType
            Case GetType(Date) : Return New Date(2026, 12, 1 + i)
            Case GetType(Double) : Return 1500.5 + i
            Case GetType(Decimal) : Return 25000.25D + i
            Case Else : Return column.ColumnName & "-" & i
        End Select
    End Function

    ''' <summary>
    ''' Adds one row to every table through its typed Add&lt;T&gt;Row overload with values.
    ''' </summary>
    Private Shared Function Fill(ByVal ds As puskesmasDataSet) As Dictionary(Of String, Object())
        Dim values As New Dictionary(Of String, Object())
        For Each table As DataTable In ds.Tables
            ' Values are in column order, because CallByName passes them positionally to the typed
            ' Add overload, whose parameters must follow the columns.
            Dim row() As Object = table.Columns.Cast(Of DataColumn)().Select(Function(c, i) Sample(c, i)).ToArray()
            ' For the table stokObat this calls AddstokObatRow(values...).
            CallByName(table, "Add" & table.TableName & "Row", CallType.Method, row)
            values(table.TableName) = row
        Next
        Return values
    End Function

    Private Shared Sub AssertSameRows(ByVal values As Dictionary(Of String, Object()), ByVal ds As puskesmasDataSet)
        Assert.Equal(15, ds.Tables.Count)
        For Each table As DataTable In ds.Tables
            ' The generated classes are named after their table, e.g. stokObatDataTable and
            ' stokObatRow.
            Assert.Equal(table.TableName & "DataTable", table.GetType().Name)
            Dim row As DataRow = Assert.Single(table.Rows.Cast(Of DataRow)())
            Assert.Equal(table.TableName & "Row", row.GetType().Name)
            For i As Integer = 0 To table.Columns.Count - 1
                Assert.Equal(values(table.TableName)(i), CallByName(row, table.Columns(i).ColumnName, CallType.Get))
            Next
        Next
    End Sub

    <Fact>
    Public Sub EveryTableTakesTypedRowsAndRaisesRowChanged()
        Dim ds As New puskesmasDataSet()
        For Each table As DataTable In ds.Tables
            ' The event is looked up by name, e.g. stokObatRowChanged, and bound to Seen on this
            ' instance.
            Dim changed = table.GetType().GetEvent(table.TableName & "RowChanged")
            changed.AddEventHandler(table, [Delegate].CreateDelegate(changed.EventHandlerType, Me, GetType(DataSetTests).GetMethod("Seen")))
        Next
        Dim values = Fill(ds)
        AssertSameRows(values, ds)
        ' One Add event per table, and event i belongs to table i because Fill walks ds.Tables in
        ' the same order.
        Assert.Equal(15, events.Count)
        For i As Integer = 0 To 14
            Assert.Same(ds.Tables(i).Rows(0), events(i)(0))
            Assert.Equal(DataRowAction.Add, events(i)(1))
        Next
    End Sub

    <Fact>
    Public Sub XmlSerializationAndCloneGiveTypedDataSets()
        Dim ds As New puskesmasDataSet()
        Dim values = Fill(ds)

        Dim xml As New IO.StringWriter()
        ds.WriteXml(xml)
        Dim fromXml As New puskesmasDataSet()
        fromXml.ReadXml(New IO.StringReader(xml.ToString()))
        AssertSameRows(values, fromXml)

        Dim stream As New IO.MemoryStream()
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Dim fromStream As puskesmasDataSet = Assert.IsType(Of puskesmasDataSet)(formatter.Deserialize(stream))
        AssertSameRows(values, fromStream)

        ' Clone copies the schema but not the rows, so the copy starts empty while its typed
        ' members still work.
        Dim copy As puskesmasDataSet = Assert.IsType(Of puskesmasDataSet)(ds.Clone())
        Assert.Equal(0, copy.stokObat.Count)
        Assert.Equal(5, copy.stokObat.Columns.Count)
        copy.stokObat.AddstokObatRow("OB1", "Paracetamol", "tablet", "100", "80")
        Assert.Equal("80", copy.stokObat(0).qty_akhir)
    End Sub

    <Fact>
    Public Sub NullCellsThrowStrongTypingExceptionAndAgreeWithIsNull()
        Dim ds As New puskesmasDataSet()
        Fill(ds)
        For Each table As DataTable In ds.Tables
            Dim row As DataRow = table.Rows(0)
            For Each column As DataColumn In table.Columns
                Dim name As String = column.ColumnName
                Assert.False(CallByName(row, "Is" & name & "Null", CallType.Method))
                CallByName(row, "Set" & name & "Null", CallType.Method)
                Assert.True(CallByName(row, "Is" & name & "Null", CallType.Method))
                Assert.True(row.IsNull(column))
                Dim thrown = Record.Exception(Function() CallByName(row, name, CallType.Get))
                ' A member reached through CallByName throws wrapped in TargetInvocationException,
                ' so the inner exception is the one checked.
                If TypeOf thrown Is Reflection.TargetInvocationException Then thrown = thrown.InnerException
                Dim typing = Assert.IsType(Of StrongTypingException)(thrown)
                Assert.Equal("The value for column '" & name & "' in table '" & table.TableName & "' is DBNull.", typing.Message)
            Next
        Next
    End Sub

End Class
