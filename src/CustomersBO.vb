''' <summary>The business object for the Customers table.</summary>
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.Business.BusinessLayer

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    ''' <summary>Loads at most 100 customers, ordered by last name, then first name.</summary>
    Public Sub FillTop100()
        Me.FillDataTable("SELECT * FROM Customers ORDER BY cust_LastName, cust_FirstName LIMIT 100")
    End Sub
End Class
