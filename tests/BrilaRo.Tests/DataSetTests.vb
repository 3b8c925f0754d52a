''' <summary>
''' Exercises the typed datasets in memory, with no database. A dsExpiration row is found by its
''' generated MembersID and carried through WriteXml and ReadXml, and billing rows are given
''' temporary negative IDs.
''' </summary>
Public Class DataSetTests
    <Fact>
    Public Sub MembersWithTheirExpirationAreFoundAndSurviveXml()
        Dim members As New dsExpiration()
        members.tblCustomerInfo.AddtblCustomerInfoRow("0917", "ana@example.com", "2027-01-31", "Ana Cruz")
        Dim ben As dsExpiration.tblCustomerInfoRow = members.tblCustomerInfo.AddtblCustomerInfoRow("0918", Nothing, "2027-02-28", "Ben Reyes")
        ' No MembersID was passed, so the key found here is the one generated when the row was
        ' added.
        Assert.Same(ben, members.tblCustomerInfo.FindByMembersID(ben.MembersID))

        Dim xml As New IO.StringWriter()
        members.WriteXml(xml)
        Dim copy As New dsExpiration()
        copy.ReadXml(New IO.StringReader(xml.ToString()))

        Assert.Equal(2, copy.tblCustomerInfo.Count)
        Dim copied As dsExpiration.tblCustomerInfoRow = copy.tblCustomerInfo.FindByMembersID(ben.MembersID)
        Assert.Equal("2027-02-28", copied.Expiration)
        Assert.Equal("Ben Reyes", copied.Name)
        Assert.True(copied.IsEmailAddressNull())
    End Sub

    <Fact>
    Public Sub BillAddedBeforeAnyFillGetsATemporaryNegativeID()
        Dim billing As New TouchSalonSystemServiceBilling()
        Dim bill As DataRow = billing.Tables("tblServiceBilling").Rows.Add(Nothing, "1", "Ana Cruz")
        Dim secondBill As DataRow = billing.tblServiceBilling.Rows.Add(Nothing, "2", "Ben Reyes")

        Assert.Same(billing.tblServiceBilling, bill.Table)
        ' Rows added with Nothing for ID count down from -1, keeping them apart from the positive
        ' IDs the database assigns.
        Assert.Equal(-1, bill("ID"))
        Assert.Equal(-2, secondBill("ID"))
        Assert.Throws(Of ReadOnlyException)(Sub() bill("ID") = 5)
        ' Both added rows count as changes until they are saved or accepted.
        Assert.Equal(2, CType(billing.GetChanges(), TouchSalonSystemServiceBilling).tblServiceBilling.Rows.Count)
    End Sub
End Class
