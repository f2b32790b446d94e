''' <summary>The business object for the Customers table.</summary>
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.Business.BusinessLayer

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub
End Class
