''' <summary>
''' Runs the example one argument short and checks that it stores no customer.
''' </summary>
Public Class ExampleTests
    Inherits StandInTest

    <Fact>
    Public Sub ExampleWithoutAPriceStoresNoCustomer()
        SalonExample.Program.Main({"Ana", "Cruz", "Haircut"})

        Assert.Equal(0, New tblCustomerInfoTableAdapter().GetData().Count)
    End Sub
End Class
