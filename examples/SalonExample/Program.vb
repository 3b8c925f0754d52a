' Example caller of the data layer: adds a customer, records a bill for that member,
' then prints every customer and that member's bills.
' Usage: mono SalonExample.exe FIRSTNAME LASTNAME SERVICE PRICE
Module Program
    Sub Main(ByVal args As String())
        ' With fewer than four arguments the program stops here, before any row is written to the
        ' database.
        If args.Length < 4 Then
            Console.Error.WriteLine("Usage: mono SalonExample.exe FIRSTNAME LASTNAME SERVICE PRICE")
            Environment.ExitCode = 1
            Return
        End If
        Dim today As String = Date.Today.ToString("yyyy-MM-dd")
        Dim customers As New TouchSalonSystemDataSetTableAdapters.tblCustomerInfoTableAdapter()
        Dim salon As New TouchSalonSystemDataSet()
        Dim customer As TouchSalonSystemDataSet.tblCustomerInfoRow = salon.tblCustomerInfo.AddtblCustomerInfoRow(args(0), args(1), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, today)
        customers.Update(salon)

        ' This is read only after the Update above, so MembersID holds the key the database
        ' assigned rather than the temporary negative one the row had when added, and the bill is
        ' filed under that key.
        Dim member As String = customer.MembersID.ToString()
        Dim bills As New TouchSalonSystemServiceBillingTableAdapters.tblServiceBillingTableAdapter()
        ' args(3) goes in twice, as the first service's price and as the total, which makes a
        ' one-service bill; the other categories, services and prices go in as null.
        bills.Insert(member, args(0) & " " & args(1), Nothing, Nothing, Nothing, Nothing, args(2), Nothing, Nothing, Nothing, args(3), Nothing, Nothing, Nothing, args(3), today)

        Console.WriteLine("Customers:")
        For Each row As TouchSalonSystemDataSet.tblCustomerInfoRow In customers.GetData()
            Console.WriteLine("  {0}  {1} {2}  since {3}", row.MembersID, row.FirstName, row.LastName, row.DateT)
        Next
        Console.WriteLine("Bills of member {0}:", member)
        For Each bill As DataRow In bills.GetData(member).Rows
            Console.WriteLine("  #{0}  {1}  {2}  {3}  total {4}  {5}", bill("ID"), bill("FullName"), bill("Service1"), bill("Price1"), bill("Total"), bill("Date"))
        Next
    End Sub
End Module
