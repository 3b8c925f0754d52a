''' <summary>
''' Checks the service billing table adapter against the fresh database each test gets from
''' StandInTest. It covers Fill and GetData filtered by member, and a new dataset row getting its
''' database ID through Update. It also covers optimistic concurrency: a direct Update or Delete
''' changes a row only while every original value passed still equals the stored one, and a null
''' original matches only a stored null, not an empty string. AddBill calls get IDs 1, 2, 3 in call
''' order, and the assertions on ID and sort order rely on that.
''' </summary>
Public Class BillingTests
    Inherits StandInTest

    Private ReadOnly bills As New tblServiceBillingTableAdapter()

    ' A bill of one service; its second to fourth categories, services and prices stay empty (null).
    Private Function AddBill(ByVal member As String, ByVal service As String, ByVal price As String) As Integer
        Return bills.Insert(member, "Member " & member, "Hair", Nothing, Nothing, Nothing, service, Nothing, Nothing, Nothing, price, Nothing, Nothing, Nothing, price, "2026-12-15")
    End Function

    <Fact>
    Public Sub FillByMemberBringsOnlyThatMembersBills()
        AddBill("1", "Cut", "150")
        AddBill("2", "Color", "900")
        AddBill("1", "Perm", "1200")
        Dim billing As New TouchSalonSystemServiceBilling()

        ' The bills got IDs 1, 2 and 3, so member 1 owns 1 (Cut) and 3 (Perm), and sorting by ID
        ' gives Cut then Perm.
        Assert.Equal(2, bills.Fill(billing.tblServiceBilling, "1"))
        Assert.Equal({"Cut", "Perm"}, billing.tblServiceBilling.Select("", "ID").Select(Function(bill) bill("Service1")))
        ' With clearing off, Fill appends: it returns the 1 row it read for member 2, but the
        ' table now holds all 3.
        bills.ClearBeforeFill = False
        Assert.Equal(1, bills.Fill(billing.tblServiceBilling, "2"))
        Assert.Equal(3, billing.tblServiceBilling.Rows.Count)
        bills.ClearBeforeFill = True
        ' With clearing back on, the table is emptied first, leaving only member 2's Color bill.
        bills.Fill(billing.tblServiceBilling, "2")
        Assert.Equal("Color", billing.tblServiceBilling.Rows.Cast(Of DataRow).Single()("Service1"))
        Assert.Equal(0, bills.GetData("3").Rows.Count)
    End Sub

    <Fact>
    Public Sub RecordedBillGetsItsDatabaseID()
        Assert.Equal(1, AddBill("1", "Cut", "150"))
        Dim billing As New TouchSalonSystemServiceBilling()
        ' Nothing for ID leaves the column's own temporary value in place until Update brings the
        ' database's.
        Dim bill As DataRow = billing.tblServiceBilling.Rows.Add(Nothing, "1", "Member 1", "Nails", Nothing, Nothing, Nothing, "Manicure", Nothing, Nothing, Nothing, "300", Nothing, Nothing, Nothing, "300", "2026-12-15")

        Assert.Equal(1, bills.Update(billing))

        ' Update wrote the row, read back the database's ID 2 and accepted the change.
        Assert.Equal(2, bill("ID"))
        Assert.Equal(DataRowState.Unchanged, bill.RowState)
        Assert.Equal({"Cut", "Manicure"}, bills.GetData("1").Select("", "ID").Select(Function(row) row("Service1")))
    End Sub

    <Fact>
    Public Sub ChangeTakesEffectOnlyWhileTheOriginalValuesStillMatch()
        AddBill("1", "Cut", "150")

        ' The originals describe the stored Cut bill, so the row becomes Color at 900; this call
        ' takes one more trailing argument than the two below.
        Assert.Equal(1, bills.Update("1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Color", Nothing, Nothing, Nothing, "900", Nothing, Nothing, Nothing, "900", "2026-12-15",
                                     1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Cut", Nothing, Nothing, Nothing, "150", Nothing, Nothing, Nothing, "150", "2026-12-15", 1))
        ' The originals still say Cut at 150 while the row now holds Color at 900, so nothing
        ' changes.
        Assert.Equal(0, bills.Update("1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Perm", Nothing, Nothing, Nothing, "1200", Nothing, Nothing, Nothing, "1200", "2026-12-15",
                                     1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Cut", Nothing, Nothing, Nothing, "150", Nothing, Nothing, Nothing, "150", "2026-12-15"))
        ' The total 1200 is 900 plus 300, supplied by the caller; the adapter does not compute it.
        Assert.Equal(1, bills.Update("1", "Member 1", "Hair", "Nails", Nothing, Nothing, "Color", "Manicure", Nothing, Nothing, "900", "300", Nothing, Nothing, "1200", "2026-12-15",
                                     1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Color", Nothing, Nothing, Nothing, "900", Nothing, Nothing, Nothing, "900", "2026-12-15"))

        Dim billing As New TouchSalonSystemServiceBilling()
        bills.Fill(billing.tblServiceBilling, "1")
        Dim bill As DataRow = billing.tblServiceBilling.Rows(0)
        Assert.Equal("Manicure", bill("Service2"))
        ' Updating the loaded row compares against the values it was filled with; Total is stored
        ' and read back as text.
        bill("Total") = "1000"
        Assert.Equal(1, bills.Update(bill))
        Assert.Equal("1000", bills.GetData("1").Rows(0)("Total"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheBillWithTheOriginalValues()
        AddBill("1", "Cut", "150")
        AddBill("1", "Perm", "1200")

        ' Only the original total differs, 999 against the stored 150, and that alone leaves no
        ' row matching.
        Assert.Equal(0, bills.Delete(1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Cut", Nothing, Nothing, Nothing, "150", Nothing, Nothing, Nothing, "999", "2026-12-15"))
        Assert.Equal(1, bills.Delete(1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, "Cut", Nothing, Nothing, Nothing, "150", Nothing, Nothing, Nothing, "150", "2026-12-15"))
        Dim billing As New TouchSalonSystemServiceBilling()
        bills.Fill(billing.tblServiceBilling, "1")
        billing.tblServiceBilling.Rows(0).Delete()
        Assert.Equal(1, bills.Update(billing.tblServiceBilling))

        Assert.Equal(0, bills.GetData("1").Rows.Count)
    End Sub

    <Fact>
    Public Sub EmptyColumnsMatchOnlyEmptyOriginals()
        Assert.Equal(1, bills.Insert("1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        ' The stored full name is null, and an empty-string original does not match it.
        Assert.Equal(0, bills.Update("1", "Member 1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                     1, "1", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1, bills.Update("1", "Member 1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                     1, "1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' Category1 is null in the database, so an original of Hair finds no row.
        Assert.Equal(0, bills.Delete(1, "1", "Member 1", "Hair", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1, bills.Delete(1, "1", "Member 1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub
End Class
