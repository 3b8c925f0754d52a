''' <summary>
''' Checks the customer table adapter against the fresh database each test gets from StandInTest. It
''' covers Fill and GetData listing every customer keyed by MembersID, and a dataset row getting its
''' database MembersID on Update. Direct Update and Delete change a row only while each original
''' value matches. Through a dataset, a stale original makes Update throw DBConcurrencyException
''' instead of returning 0.
''' </summary>
Public Class CustomerTests
    Inherits StandInTest

    Private ReadOnly customers As New tblCustomerInfoTableAdapter()

    Private Function AddCustomer(ByVal firstName As String, ByVal lastName As String) As Integer
        ' The ninth argument, the email, stays null, which IsEmailAddressNull checks below.
        Return customers.Insert(firstName, lastName, Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15")
    End Function

    <Fact>
    Public Sub FillAndGetDataListEveryCustomer()
        AddCustomer("Ana", "Cruz")
        AddCustomer("Bea", "Reyes")
        Dim data As New TouchSalonSystemDataSet()

        Assert.Equal(2, customers.Fill(data.tblCustomerInfo))
        Assert.Equal("Reyes", data.tblCustomerInfo.FindByMembersID(2).LastName)
        Assert.True(data.tblCustomerInfo.FindByMembersID(1).IsEmailAddressNull())
        Assert.Equal({"Ana", "Bea"}, customers.GetData().Select(Function(row) row.FirstName))
    End Sub

    <Fact>
    Public Sub AddedCustomerGetsItsDatabaseMembersID()
        Assert.Equal(1, AddCustomer("Ana", "Cruz"))
        Dim data As New TouchSalonSystemDataSet()
        Dim row As TouchSalonSystemDataSet.tblCustomerInfoRow = data.tblCustomerInfo.AddtblCustomerInfoRow("Bea", "Reyes", "S", "F", "1991-03-04", "35", "3 Elm St", "0918", "bea@example.com", "2026-12-15")
        ' Before Update the new row holds the temporary key -1.
        Assert.Equal(-1, row.MembersID)

        Assert.Equal(1, customers.Update(data))

        Assert.Equal(2, row.MembersID)
        Assert.Equal(DataRowState.Unchanged, row.RowState)
        Assert.Equal("bea@example.com", customers.GetData().FindByMembersID(2).EmailAddress)
    End Sub

    <Fact>
    Public Sub ChangeTakesEffectOnlyWhileTheOriginalValuesStillMatch()
        AddCustomer("Ana", "Cruz")

        ' The originals, including the null email, match the stored row, so Cruz becomes Santos
        ' and an email is filled in.
        Assert.Equal(1, customers.Update("Ana", "Santos", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", "ana@example.com", "2026-12-15",
                                         1, "Ana", "Cruz", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15"))
        ' This call, with one more trailing argument, still gives Cruz as the original while the
        ' row says Santos, so it changes nothing.
        Assert.Equal(0, customers.Update("Ana", "Lim", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15",
                                         1, "Ana", "Cruz", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15", 1))
        Dim data As New TouchSalonSystemDataSet()
        customers.Fill(data.tblCustomerInfo)
        Assert.Equal("Santos", data.tblCustomerInfo(0).LastName)
        Assert.Equal("ana@example.com", data.tblCustomerInfo(0).EmailAddress)

        ' This changes the row behind the dataset, so the loaded row's original Santos no longer
        ' matches the stored Go.
        customers.Update("Ana", "Go", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", "ana@example.com", "2026-12-15",
                         1, "Ana", "Santos", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", "ana@example.com", "2026-12-15")
        data.tblCustomerInfo(0).LastName = "Lim"
        ' No row matches, so the dataset Update throws, and the stored name stays Go.
        Assert.Throws(Of DBConcurrencyException)(Function() customers.Update(data))
        Assert.Equal("Go", customers.GetData()(0).LastName)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheCustomerWithTheOriginalValues()
        AddCustomer("Ana", "Cruz")
        AddCustomer("Bea", "Reyes")

        ' The original last name Santos differs from the stored Cruz, so nothing is deleted.
        Assert.Equal(0, customers.Delete(1, "Ana", "Santos", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15"))
        Assert.Equal(1, customers.Delete(1, "Ana", "Cruz", Nothing, "F", "1990-01-02", "36", "12 Main St", "0917", Nothing, "2026-12-15"))
        Dim data As New TouchSalonSystemDataSet()
        customers.Fill(data.tblCustomerInfo)
        data.tblCustomerInfo.FindByMembersID(2).Delete()
        Assert.Equal(1, customers.Update(data.tblCustomerInfo))

        Assert.Equal(0, customers.GetData().Count)
    End Sub
End Class
