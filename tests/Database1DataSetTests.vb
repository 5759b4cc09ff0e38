Imports System.Data
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class Database1DataSetTests
    ''' <summary>
    ''' Adds a user whose number, full name, login and day of January all come from no, so no must
    ''' lie between 1 and 31 or the Date constructor throws.
    ''' </summary>
    Private Shared Function AddUser(ds As Database1DataSet, no As Integer) As Database1DataSet.UsersRow
        Return ds.Users.AddUsersRow(True, no, "User " & no, "admin", "user" & no, "pw", "system", New Date(2026, 1, no))
    End Function

    <Fact>
    Public Sub J1_AddUsers()
        Dim ds As New Database1DataSet()
        AddUser(ds, 1)
        ' This row sets only User_No and User_name through the untyped indexer, and adding it
        ' still succeeds, so the remaining user columns accept being left unset.
        Dim row As Database1DataSet.UsersRow = ds.Users.NewUsersRow()
        row("User_No") = 2
        row("User_name") = "second"
        ds.Users.Rows.Add(row)
        Assert.Equal(2, ds.Users.Count)
        ' Rows added through the plain Rows collection still come back as the typed UsersRow
        ' class.
        Assert.IsType(Of Database1DataSet.UsersRow)(ds.Users.Rows(1))
        Assert.Equal("User 1", CStr(ds.Users(0)("User_Full_Name")))
        Assert.Equal("second", CStr(ds.Users(1)("User_name")))
    End Sub

    <Fact>
    Public Sub J2_FindUserByNumber()
        Dim ds As New Database1DataSet()
        AddUser(ds, 1)
        AddUser(ds, 7)
        Assert.Equal("User 7", CStr(ds.Users.FindByUser_No(7)("User_Full_Name")))
        ' A missing key makes FindByUser_No return Nothing rather than throw.
        Assert.Null(ds.Users.FindByUser_No(3))
    End Sub

    <Fact>
    Public Sub J3_RemoveUser()
        Dim ds As New Database1DataSet()
        AddUser(ds, 1)
        AddUser(ds, 2)
        ds.Users.RemoveUsersRow(ds.Users.FindByUser_No(1))
        Assert.Equal(1, ds.Users.Count)
        Assert.Null(ds.Users.FindByUser_No(1))
        Assert.NotNull(ds.Users.FindByUser_No(2))
    End Sub

    <Fact>
    Public Sub J4_UserRules()
        Dim ds As New Database1DataSet()
        AddUser(ds, 1)
        ' A second row with User_No 1 breaks the key's uniqueness and raises ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() AddUser(ds, 1))
        ' A blank row fails because its User_No key is null.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Users.Rows.Add(ds.Users.NewUsersRow()))
        ' A 256-character full name is over the column's length limit, while 255 characters is
        ' accepted further down; the count and lookup checks show that none of the rejected adds
        ' left a row behind.
        Assert.Throws(Of ArgumentException)(Sub() ds.Users.AddUsersRow(True, 2, New String("x"c, 256), "admin", "u", "pw", "s", Date.Today))
        Assert.Equal(1, ds.Users.Count)
        Assert.Null(ds.Users.FindByUser_No(2))
        ds.Users.AddUsersRow(True, 2, New String("x"c, 255), "admin", "u", "pw", "s", Date.Today)
        Assert.Equal(2, ds.Users.Count)
    End Sub

    <Fact>
    Public Sub J5_UserChangeEvents()
        Dim ds As New Database1DataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of Database1DataSet.UsersRow)
        ' Each handler records the event name with its action and keeps the row so the test can
        ' check that every event refers to the same object.
        Dim record = Sub(name As String, e As Database1DataSet.UsersRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler ds.Users.UsersRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.Users.UsersRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.Users.UsersRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler ds.Users.UsersRowDeleted, Sub(s, e) record("Deleted", e)
        Dim row = AddUser(ds, 1)
        ds.Users.RemoveUsersRow(row)
        ' For an add, Changing fires before Changed, and for a removal, Deleting fires before
        ' Deleted.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub J6_CloneUsersLayout()
        Dim ds As New Database1DataSet()
        AddUser(ds, 1)
        ' Clone copies the columns and primary key but no rows, and it still returns the typed
        ' table class.
        Dim clone = Assert.IsType(Of Database1DataSet.UsersDataTable)(ds.Users.Clone())
        Assert.Equal(0, clone.Count)
        Assert.Equal(ds.Users.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName), clone.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal("User_No", clone.PrimaryKey.Single().ColumnName)
        clone.AddUsersRow(False, 5, "Five", "user", "five", "pw", "s", Date.Today)
        Assert.Equal("Five", CStr(clone.FindByUser_No(5)("User_Full_Name")))
        ' The clone enforces the same uniqueness on User_No as the original table.
        Assert.Throws(Of ConstraintException)(Sub() clone.AddUsersRow(False, 5, "Again", "user", "five", "pw", "s", Date.Today))
    End Sub

    <Fact>
    Public Sub J7_UsersTableSchema()
        Dim ds As New Database1DataSet()
        Dim xs As New XmlSchemaSet()
        Dim type = Database1DataSet.UsersDataTable.GetTypedTableSchema(xs)
        ' Calling the method a second time on the same set must not add another schema, because
        ' Single below fails if the namespace holds more than one.
        Database1DataSet.UsersDataTable.GetTypedTableSchema(xs)
        ' The returned complex type carries fixed attributes that name the table type and the data
        ' set's namespace.
        Dim attributes = type.Attributes.Cast(Of XmlSchemaAttribute).ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("UsersDataTable", attributes("tableTypeName"))
        Assert.Equal(ds.Namespace, attributes("namespace"))
        Dim schema = xs.Schemas(ds.Namespace).Cast(Of XmlSchema).Single()
        Dim writer As New StringWriter()
        schema.Write(writer)
        ' The written schema describes both tables, Users and Bill_Items.
        Assert.Contains("""Users""", writer.ToString())
        Assert.Contains("""Bill_Items""", writer.ToString())

        AddUser(ds, 1)
        AddUser(ds, 2)
        ' An XmlSerializer round trip of the typed table keeps both rows and rebuilds the key
        ' lookup, so FindByUser_No works on the result.
        Dim serializer As New XmlSerializer(GetType(Database1DataSet.UsersDataTable))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds.Users)
        Dim back = CType(serializer.Deserialize(New StringReader(xml.ToString())), Database1DataSet.UsersDataTable)
        Assert.Equal(2, back.Count)
        Assert.Equal("User 2", CStr(back.FindByUser_No(2)("User_Full_Name")))
    End Sub

    <Fact>
    Public Sub J8_BillItemFields()
        Dim ds As New Database1DataSet()
        Dim row = Assert.IsType(Of Database1DataSet.Bill_ItemsRow)(ds.Bill_Items.NewRow())
        ' Every Bill_Items column, numbers and date included, is a string property, and each value
        ' reads back unchanged after the row is added.
        row.Bond_No = "b1" : row.Customer_No = "c2" : row.Bill_No = "n3" : row.stutes = "open" : row.No = "1"
        row.Item_No = "i4" : row.Item_Name = "Paper" : row.Quantity = "3" : row.Price_One = "4.5" : row.Total_Item = "13.5"
        row.Cost_Price = "4" : row.Sale_Price = "4.5" : row.difference = "0.5" : row.Date_Sign_Up = "2026-12-16" : row.User_Sign_Up = "ali"
        ds.Bill_Items.Rows.Add(row)
        Dim stored = ds.Bill_Items(0)
        Assert.Equal({"b1", "c2", "n3", "open", "1", "i4", "Paper", "3", "4.5", "13.5", "4", "4.5", "0.5", "2026-12-16", "ali"},
                     {stored.Bond_No, stored.Customer_No, stored.Bill_No, stored.stutes, stored.No, stored.Item_No, stored.Item_Name, stored.Quantity,
                      stored.Price_One, stored.Total_Item, stored.Cost_Price, stored.Sale_Price, stored.difference, stored.Date_Sign_Up, stored.User_Sign_Up})
    End Sub

    <Fact>
    Public Sub J9_EmptyBillFields()
        Dim ds As New Database1DataSet()
        Dim row = CType(ds.Bill_Items.NewRow(), Database1DataSet.Bill_ItemsRow)
        ds.Bill_Items.Rows.Add(row)
        Assert.True(row.IsBond_NoNull())
        ' Reading the typed property of a null column throws StrongTypingException with a message
        ' naming the column and table, so callers should check IsBond_NoNull first.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.Bond_No)
        Assert.Equal("The value for column 'Bond_No' in table 'Bill_Items' is DBNull.", e.Message)
        row.Price_One = "4.5"
        Assert.False(row.IsPrice_OneNull())
        ' SetPrice_OneNull puts the column back to null, which IsPrice_OneNull then reports.
        row.SetPrice_OneNull()
        Assert.True(row.IsPrice_OneNull())
    End Sub
End Class
