' Example: a caller of the Database1DataSet library, with no database behind it.
Module Program
    ''' <summary>
    ''' Builds an in-memory data set with no database and walks through adding users, looking one up
    ''' by number, removing one and filling a single bill item whose quantities and prices are held
    ''' as strings.
    ''' </summary>
    Sub Main()
        Dim ds As New Database1DataSet()
        ' AddUsersRow takes its values in column order, and the second one is the User_No key that
        ' FindByUser_No searches.
        ds.Users.AddUsersRow(True, 1, "Ali Hassan", "admin", "ali", "secret1", "system", New Date(2026, 1, 5))
        ds.Users.AddUsersRow(False, 2, "Mona Said", "user", "mona", "secret2", "ali", New Date(2026, 2, 9))
        Console.WriteLine("users: " & ds.Users.Count)

        Dim found As Database1DataSet.UsersRow = ds.Users.FindByUser_No(2)
        Console.WriteLine("user 2: " & found("User_Full_Name").ToString())

        ' After the removal, FindByUser_No(1) gives Nothing, so the flag printed on the next line
        ' is False while the count drops to 1.
        ds.Users.RemoveUsersRow(ds.Users.FindByUser_No(1))
        Console.WriteLine("after removing user 1: " & ds.Users.Count & " user(s), user 1 found: " & (ds.Users.FindByUser_No(1) IsNot Nothing))

        ' NewRow returns a DataRow, so the cast to Bill_ItemsRow is what exposes the typed column
        ' properties.
        Dim item As Database1DataSet.Bill_ItemsRow = CType(ds.Bill_Items.NewRow(), Database1DataSet.Bill_ItemsRow)
        item.Bill_No = "B-100"
        item.Item_Name = "Paper A4"
        item.Quantity = "3"
        item.Price_One = "4.50"
        item.Total_Item = "13.50"
        ds.Bill_Items.Rows.Add(item)
        Console.WriteLine("bill " & item.Bill_No & ": " & item.Quantity & " x " & item.Item_Name & " at " & item.Price_One & " = " & item.Total_Item)
        ' Bond_No was never assigned, so IsBond_NoNull is True and this prints False.
        Console.WriteLine("bond number set: " & Not item.IsBond_NoNull())
    End Sub
End Module
